' The designer part of frmOnlineVirtualSetUpWizard: it creates and places
' the controls the wizard's code uses, one step per tab page (Tag = the step's index in _PageList).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineVirtualSetUpWizard

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SuspendLayout()
        Me.Text = "Online Virtual Office Set Up Wizard"
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.TabControl1 = Put(New TabControl, Me, 8, 8, 624, , 424)
        Me.btnBackTo = Put(New Button, Me, 376, 444, 80, "<Back")
        Me.btnNext = Put(New Button, Me, 462, 444, 80, "Next>")
        Me.btnCancel = Put(New Button, Me, 548, 444, 80, "Cancel")
        Me.tbpWelcome = New TabPage("Welcome") : Me.tbpClientCode = New TabPage("Client") : Me.tbpPrimaryContact = New TabPage("Primary Contact")
        Me.tbpContact = New TabPage("Contact Details") : Me.tbpAddress = New TabPage("Address") : Me.tbpVirtualOffice = New TabPage("Virtual Office")
        Me.tbpExtension = New TabPage("Extension") : Me.tbpReceipt = New TabPage("Receipt") : Me.tbpEnd = New TabPage("Finish")
        Dim Pages As TabPage() = {tbpWelcome, tbpClientCode, tbpPrimaryContact, tbpContact, tbpAddress, tbpVirtualOffice, tbpExtension, tbpReceipt, tbpEnd}
        For i As Integer = 0 To Pages.Length - 1
            Pages(i).Tag = CStr(i)
            Me.TabControl1.TabPages.Add(Pages(i))
        Next

        Put(New Label, tbpWelcome, 16, 24, 580, "This wizard makes a client of an online virtual office application. Click Next> to begin.", 40)

        Put(New Label, tbpClientCode, 16, 20, 140, "Client Code") : Me.txtCode = Put(New TextBox, tbpClientCode, 160, 18, 100)
        Put(New Label, tbpClientCode, 16, 48, 140, "Company Name") : Me.txtCompanyName = Put(New TextBox, tbpClientCode, 160, 46, 300)
        Put(New Label, tbpClientCode, 16, 76, 140, "Alt Company Name") : Me.txtAltCompanyName = Put(New TextBox, tbpClientCode, 160, 74, 300)
        Put(New Label, tbpClientCode, 16, 104, 140, "Registered Number") : Me.txtRegisteredNumber = Put(New TextBox, tbpClientCode, 160, 102, 150)

        Put(New Label, tbpPrimaryContact, 16, 20, 140, "Title") : Me.txtTitle = Put(New TextBox, tbpPrimaryContact, 160, 18, 80)
        Put(New Label, tbpPrimaryContact, 16, 48, 140, "First Name") : Me.txtFirstname = Put(New TextBox, tbpPrimaryContact, 160, 46, 200)
        Put(New Label, tbpPrimaryContact, 16, 76, 140, "Last Name") : Me.txtLastname = Put(New TextBox, tbpPrimaryContact, 160, 74, 200)
        Put(New Label, tbpPrimaryContact, 16, 104, 140, "Alt First Name") : Me.txtAltFirstname = Put(New TextBox, tbpPrimaryContact, 160, 102, 200)
        Put(New Label, tbpPrimaryContact, 16, 132, 140, "Alt Last Name") : Me.txtAltLastname = Put(New TextBox, tbpPrimaryContact, 160, 130, 200)
        Put(New Label, tbpPrimaryContact, 16, 160, 140, "Position") : Me.txtTitlePosition = Put(New TextBox, tbpPrimaryContact, 160, 158, 200)

        Put(New Label, tbpContact, 16, 20, 140, "Email") : Me.txtEmail = Put(New TextBox, tbpContact, 160, 18, 300)
        Put(New Label, tbpContact, 16, 48, 140, "Phone") : Me.txtPhone = Put(New TextBox, tbpContact, 160, 46, 150)
        Put(New Label, tbpContact, 16, 76, 140, "Mobile") : Me.txtMobile = Put(New TextBox, tbpContact, 160, 74, 150)
        Put(New Label, tbpContact, 16, 104, 140, "Fax") : Me.txtFax = Put(New TextBox, tbpContact, 160, 102, 150)
        Put(New Label, tbpContact, 16, 132, 140, "Web Address") : Me.txtWebAddress = Put(New TextBox, tbpContact, 160, 130, 300)

        Put(New Label, tbpAddress, 16, 20, 140, "Address") : Me.txtAddressLine1 = Put(New TextBox, tbpAddress, 160, 18, 300)
        Me.txtAddressLine2 = Put(New TextBox, tbpAddress, 160, 44, 300) : Me.txtAddressLine3 = Put(New TextBox, tbpAddress, 160, 70, 300)
        Put(New Label, tbpAddress, 16, 100, 140, "Alt Address") : Me.txtAltAddressLine1 = Put(New TextBox, tbpAddress, 160, 98, 300)
        Me.txtAltAddressLine2 = Put(New TextBox, tbpAddress, 160, 124, 300) : Me.txtAltAddressLine3 = Put(New TextBox, tbpAddress, 160, 150, 300)
        Put(New Label, tbpAddress, 16, 180, 140, "Post Code") : Me.txtPostCode = Put(New TextBox, tbpAddress, 160, 178, 80)

        Me.dgOnlinePurchase = Put(New DataGrid, tbpVirtualOffice, 16, 8, 480, , 280)
        Me.dgOnlinePurchase.ReadOnly = True
        Me.btnViewOnlinePurchase = Put(New Button, tbpVirtualOffice, 506, 8, 90, "View")
        Put(New Label, tbpVirtualOffice, 16, 300, 140, "Start Date") : Me.dtpStartDate = Put(New DateTimePicker, tbpVirtualOffice, 160, 298, 200)
        Put(New Label, tbpVirtualOffice, 16, 328, 140, "Set Up Fee") : Me.lblSetUpFee = Put(New Label, tbpVirtualOffice, 160, 328, 200)
        Me.lblDiscount = Put(New Label, tbpVirtualOffice, 16, 354, 480)
        ' the purchases are a List(Of OnlinePurchase): the grid names its style after the list's type
        Me.DataGridTableStyle1 = New DataGridTableStyle With {.MappingName = "List`1"}
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn With {.MappingName = "ListPrice", .HeaderText = "List Price", .Width = 100}
        Me.DataGridTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn With {.MappingName = "Price", .HeaderText = "Price", .Width = 100}
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2})
        Me.dgOnlinePurchase.TableStyles.Add(Me.DataGridTableStyle1)

        Put(New Label, tbpExtension, 16, 20, 140, "Extension") : Me.txtExtension = Put(New TextBox, tbpExtension, 160, 18, 100)
        Me.btnExtension = Put(New Button, tbpExtension, 266, 17, 30, "...")
        Put(New Label, tbpExtension, 16, 48, 140, "Item") : Me.txtExtItem = Put(New TextBox, tbpExtension, 160, 46, 100)
        Me.btnSearchExtItem = Put(New Button, tbpExtension, 266, 45, 30, "...")
        Put(New Label, tbpExtension, 16, 76, 140, "List Price") : Me.txtExtListPrice = Put(New TextBox, tbpExtension, 160, 74, 100)
        Me.txtExtListPrice.ReadOnly = True
        Put(New Label, tbpExtension, 16, 104, 140, "Price") : Me.txtExtPrice = Put(New TextBox, tbpExtension, 160, 102, 100)
        Me.chkExtMarkUp = Put(New CheckBox, tbpExtension, 160, 130, 200, "Mark up")
        Put(New Label, tbpExtension, 16, 160, 140, "Department") : Me.cboDepartment = Put(New ComboBox, tbpExtension, 160, 158, 150)
        Me.cboDepartment.DropDownStyle = ComboBoxStyle.DropDownList

        Put(New Label, tbpReceipt, 16, 20, 140, "Order No") : Me.txtOrderNo = Put(New TextBox, tbpReceipt, 160, 18, 100)
        Put(New Label, tbpReceipt, 16, 48, 140, "Name on Card") : Me.txtNameOnCard = Put(New TextBox, tbpReceipt, 160, 46, 200)
        Put(New Label, tbpReceipt, 16, 76, 140, "Card Type") : Me.txtCreditCardType = Put(New TextBox, tbpReceipt, 160, 74, 150)
        Put(New Label, tbpReceipt, 16, 104, 140, "Verify No") : Me.txtCVC = Put(New TextBox, tbpReceipt, 160, 102, 60)
        Put(New Label, tbpReceipt, 16, 132, 140, "Expiry") : Me.cboMonth = Put(New ComboBox, tbpReceipt, 160, 130, 50) : Me.cboYear = Put(New ComboBox, tbpReceipt, 216, 130, 70)
        Put(New Label, tbpReceipt, 16, 160, 140, "Set Up Fee") : Me.txtSetUpFee = Put(New TextBox, tbpReceipt, 160, 158, 100)
        Put(New Label, tbpReceipt, 16, 188, 140, "Deposit") : Me.txtDepositResult = Put(New TextBox, tbpReceipt, 160, 186, 100)
        Put(New Label, tbpReceipt, 16, 216, 140, "Sub Total") : Me.txtSubTotal = Put(New TextBox, tbpReceipt, 160, 214, 100)
        Put(New Label, tbpReceipt, 16, 244, 140, "Tax") : Me.txtTax = Put(New TextBox, tbpReceipt, 160, 242, 100)
        Put(New Label, tbpReceipt, 16, 272, 140, "Total") : Me.txtTotal = Put(New TextBox, tbpReceipt, 160, 270, 100)
        ' in PCI countries only the amounts, over the card details
        Me.pnlPCIReceipt = Put(New Panel, tbpReceipt, 8, 44, 600, , 260)
        Put(New Label, pnlPCIReceipt, 8, 4, 140, "Set Up Fee") : Me.txtPCISetUpFee = Put(New TextBox, pnlPCIReceipt, 152, 2, 100)
        Put(New Label, pnlPCIReceipt, 8, 32, 140, "Deposit") : Me.txtPCIDepositResult = Put(New TextBox, pnlPCIReceipt, 152, 30, 100)
        Put(New Label, pnlPCIReceipt, 8, 60, 140, "Sub Total") : Me.txtPCISubTotal = Put(New TextBox, pnlPCIReceipt, 152, 58, 100)
        Put(New Label, pnlPCIReceipt, 8, 88, 140, "Tax") : Me.txtPCITax = Put(New TextBox, pnlPCIReceipt, 152, 86, 100)
        Put(New Label, pnlPCIReceipt, 8, 116, 140, "Total") : Me.txtPCITotal = Put(New TextBox, pnlPCIReceipt, 152, 114, 100)
        Me.pnlPCIReceipt.BringToFront()

        Me.lblCreateLease = Put(New Label, tbpEnd, 16, 24, 580, "Click Create Client to create the new client.")
        Me.btnCreateLease = Put(New Button, tbpEnd, 16, 56, 120, "Create Client")
        Me.lblEnd1 = Put(New Label, tbpEnd, 16, 100, 580, "The new client has been created.")
        Me.lblEnd2 = Put(New Label, tbpEnd, 16, 124, 580, "Save the changes (File > Save) to send it to the server.")
        Me.lblEnd3 = Put(New Label, tbpEnd, 16, 148, 580, "Click Finish to close the wizard.")
        Me.ResumeLayout(False)
    End Sub
End Class
