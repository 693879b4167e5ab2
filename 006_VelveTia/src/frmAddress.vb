' Lets the user view and edit one client's primary, invoice and mail-forwarding addresses on three
' tabs. ShowAddress keeps the client in _Client, fills the header and each tab from the client's
' address objects, then shows the form. Until OK is pressed, all editing happens only in the text
' boxes. OK checks that the first primary address line is filled in, writes every tab back into
' the same address objects, then closes the form. Cancel closes it without writing anything, so
' ShowAddress must run before either button can use _Client.
Imports OTIISSystemLib
Imports ElmeZo

Public Class frmAddress

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Class Level Variables"

    Dim SelectedTab As Integer
    ''' <summary>
    ''' The caller's client object. The Update methods change its address objects in place, so edits
    ''' reach the caller only through a successful OK.
    ''' </summary>
    Private _Client As Client

#End Region

    ''' <summary>
    ''' Fills the header boxes and all three tabs, then opens on the primary tab. KeyPreview lets
    ''' the form see key presses before its controls do. Show is non-modal, so the caller carries on
    ''' without waiting for OK or Cancel.
    ''' </summary>
    Friend Sub ShowAddress(ByVal aClient As Client)

        _Client = aClient

        txtCompanyName.Text = aClient.CompanyName
        txtSiteName.Text = aClient.DefaultSite.SiteName
        txtPhone.Text = aClient.Phone
        txtClientCode.Text = aClient.ClientCode


        LoadPrimaryAddress()
        LoadInvoiceAddress()
        LoadMailAddress()
        StatusBarPanel1.Text = "O.T.I.I.S Address Master"

        TabControl1.SelectedTab = tbpPrimary
        txtAddressLine1.Focus()
        Me.KeyPreview = True
        Me.Show()

    End Sub

    Private Sub LoadPrimaryAddress()
        With _Client.PrimaryAddress

            txtAddressLine1.Text = .AddressLine1
            txtAddressLine2.Text = .AddressLine2
            txtAddressLine3.Text = .AddressLine3
            txtAltAddressLine1.Text = .AltAddressLine1
            txtAltAddressLine2.Text = .AltAddressLine2
            txtAltAddressLine3.Text = .AltAddressLine3

            txtPostCode.Text = .PostCode
            txtName.Text = .ContactName
            txtAltName.Text = .AltContactName
            txtFax.Text = .Fax
            txtEmail.Text = .Email

        End With
    End Sub

    Private Sub LoadInvoiceAddress()
        With _Client.InvoiceAddress

            txtInvAddress1.Text = .AddressLine1
            txtInvAddress2.Text = .AddressLine2
            txtInvAddress3.Text = .AddressLine3
            txtAltInvAddress1.Text = .AltAddressLine1
            txtAltInvAddress2.Text = .AltAddressLine2
            txtAltInvAddress3.Text = .AltAddressLine3
            txtInvPostCode.Text = .PostCode
            txtInvName.Text = .ContactName
            txtAltInvName.Text = .AltContactName
            txtInvFax.Text = .Fax
            txtInvEmail.Text = .Email

        End With
    End Sub

    ''' <summary>
    ''' The mail-forwarding tab has no fax or email boxes, so it loads nine fields where the other
    ''' two tabs load eleven.
    ''' </summary>
    Private Sub LoadMailAddress()
        With _Client.MailForwardingAddress

            txtMailLine1.Text = .AddressLine1
            txtMailLine2.Text = .AddressLine2
            txtMailLine3.Text = .AddressLine3
            txtAltMailLine1.Text = .AltAddressLine1
            txtAltMailLine2.Text = .AltAddressLine2
            txtAltMailLine3.Text = .AltAddressLine3
            txtMailPostCode.Text = .PostCode
            txtMailName.Text = .ContactName
            txtAltMailName.Text = .AltContactName


        End With
    End Sub
    ''' <summary>
    ''' Copies the primary tab's text as it is currently typed, not the saved values, over both the
    ''' invoice and mail tabs. Fax and email go to the invoice tab only. Nothing reaches _Client
    ''' until OK.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Invoice Primary
        Me.txtInvAddress1.Text = Me.txtAddressLine1.Text
        Me.txtInvAddress2.Text = Me.txtAddressLine2.Text
        Me.txtInvAddress3.Text = Me.txtAddressLine3.Text
        Me.txtAltInvAddress1.Text = Me.txtAltAddressLine1.Text
        Me.txtAltInvAddress2.Text = Me.txtAltAddressLine2.Text
        Me.txtAltInvAddress3.Text = Me.txtAltAddressLine3.Text
        Me.txtInvPostCode.Text = Me.txtPostCode.Text
        Me.txtInvName.Text = Me.txtName.Text
        Me.txtAltInvName.Text = Me.txtAltName.Text
        Me.txtInvFax.Text = Me.txtFax.Text
        Me.txtInvEmail.Text = Me.txtEmail.Text

        ' Mail Primary
        Me.txtMailLine1.Text = Me.txtAddressLine1.Text
        Me.txtMailLine2.Text = Me.txtAddressLine2.Text
        Me.txtMailLine3.Text = Me.txtAddressLine3.Text
        Me.txtAltMailLine1.Text = Me.txtAltAddressLine1.Text
        Me.txtAltMailLine2.Text = Me.txtAltAddressLine2.Text
        Me.txtAltMailLine3.Text = Me.txtAltAddressLine3.Text
        Me.txtMailPostCode.Text = Me.txtPostCode.Text
        Me.txtMailName.Text = Me.txtName.Text
        Me.txtAltMailName.Text = Me.txtAltName.Text

    End Sub

    ''' <summary>
    ''' Closes without calling any Update method, so on-screen edits are discarded and _Client keeps
    ''' the values it had when loaded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' If validation fails, the form stays open and the reason appears in the status bar. Otherwise
    ''' the primary, invoice and mail tabs are written back in that order before the form closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            UpdatePrimaryAddress()
            UpdateInvoiceAddress()
            UpdateMailAddress()
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean

        ' Trim makes a line of only spaces count as blank; for example, "   " trims to length 0
        ' and is rejected. No other field is required.
        If txtAddressLine1.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "AddressLine 1 of primary Address cannot be blank"
            txtAddressLine1.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Text is stored exactly as typed, untrimmed, so leading and trailing spaces are kept.
    ''' </summary>
    Private Sub UpdatePrimaryAddress()
        With _Client.PrimaryAddress

            .AddressLine1 = txtAddressLine1.Text
            .AddressLine2 = txtAddressLine2.Text
            .AddressLine3 = txtAddressLine3.Text
            .AltAddressLine1 = txtAltAddressLine1.Text
            .AltAddressLine2 = txtAltAddressLine2.Text
            .AltAddressLine3 = txtAltAddressLine3.Text

            .PostCode = txtPostCode.Text
            .ContactName = txtName.Text
            .AltContactName = txtAltName.Text
            .Fax = txtFax.Text
            .Email = txtEmail.Text

        End With
    End Sub

    Private Sub UpdateInvoiceAddress()
        ' When the client has no invoice address, the invoice tab's text is dropped rather than
        ' used to create a new address.
        If _Client.InvoiceAddress IsNot Nothing Then
            With _Client.InvoiceAddress

                .AddressLine1 = txtInvAddress1.Text
                .AddressLine2 = txtInvAddress2.Text
                .AddressLine3 = txtInvAddress3.Text
                .AltAddressLine1 = txtAltInvAddress1.Text
                .AltAddressLine2 = txtAltInvAddress2.Text
                .AltAddressLine3 = txtAltInvAddress3.Text
                .PostCode = txtInvPostCode.Text
                .Fax = txtInvFax.Text
                .Email = txtInvEmail.Text
                .ContactName = txtInvName.Text
                .AltContactName = txtAltInvName.Text

            End With
        End If
    End Sub

    Private Sub UpdateMailAddress()
        ' In the same way, the mail tab's text is dropped when the client has no mail-forwarding
        ' address.
        If _Client.MailForwardingAddress IsNot Nothing Then
            With _Client.MailForwardingAddress

                .AddressLine1 = txtMailLine1.Text
                .AddressLine2 = txtMailLine2.Text
                .AddressLine3 = txtMailLine3.Text
                .AltAddressLine1 = txtAltMailLine1.Text
                .AltAddressLine2 = txtAltMailLine2.Text
                .AltAddressLine3 = txtAltMailLine3.Text

                .PostCode = txtMailPostCode.Text
                .AltContactName = txtAltMailName.Text
                .ContactName = txtMailName.Text

            End With
        End If

    End Sub
End Class
