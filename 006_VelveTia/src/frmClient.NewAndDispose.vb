Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

    Dim _WorkstationBtntext As String = "Workstation Client"
    Dim _CurrentCreditCardNoEntry As String = String.Empty


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Only the pages added below are shown, in the order they are added. Clearing first removes
    ''' the pages the designer placed, so this order is the one that counts.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'I add any initialization after the InitializeComponent() call

        TabControl1.Controls.Clear()
        ' The client page goes in first so it is the leftmost tab.
        TabControl1.Controls.Add(tbpClient)
        TabControl1.Controls.Add(tbpContact)
        TabControl1.Controls.Add(tbpLease)
        TabControl1.Controls.Add(tbpVirtual)
        TabControl1.Controls.Add(tbpRecurring)
        TabControl1.Controls.Add(tbpVLAN)
        TabControl1.Controls.Add(tbpPayment)
        TabControl1.Controls.Add(tbpSubClient)
        TabControl1.Controls.Add(tbpGuarantor)
        TabControl1.Controls.Add(tbpImage)
        TabControl1.Controls.Add(tbpWorkSmart)

        Dim countryID As Country = Globals.CurrentSite.Country

        ' This must run after InitializeComponent, because the checkbox exists only from then on.
        ' It replaces whatever visibility the designer set, so non-administrators never see the
        ' option.
        chkIsTaxExempted.Visible = Globals.CurrentUser.IsAdmin

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not from the finalizer. Managed
        ' components are released only in that case. components stays Nothing when the designer
        ' created nothing that needs the container.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This always runs, even when disposing is False, so the base form can release its own
        ' handle and controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

End Class
