' Edits one enquiry record, held in _EnquiryBook, through a tabbed form. When OK is pressed,
' ValidateEntry checks the inputs and btnOK_Click copies the general fields and logo into the
' record. In Add mode the record is then added to the current site. In Edit mode the proposed
' package, suite deals and guarantor are written as well. In Add mode, closing the form any way
' other than through OK calls Delete on the record. GetTotalAmortisedCost and GetDealAmount price
' proposals from the rental charge and the value-add list prices.
Imports OTIISSystemLib

Partial Public Class frmEnquiryBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mode decides how far ValidateEntry checks, which parts btnOK_Click writes, and whether
    ''' closing the form deletes the record.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#Region " Windows Form Designer generated code "

#End Region

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The last tab holds the logo, which is only offered for an existing record and only when
        ' the record reports that it exists on the server.
        If CurrentMode <> Mode.Add Then
            If TabControl1.SelectedIndex = TabControl1.TabPages.Count - 1 Then
                If Not _EnquiryBook Is Nothing Then
                    btnLoadFile.Enabled = _EnquiryBook.IsExistOnServer
                    txtFilePath.Enabled = _EnquiryBook.IsExistOnServer
                    lblFilePath.Enabled = _EnquiryBook.IsExistOnServer
                    lblLogo.Enabled = _EnquiryBook.IsExistOnServer
                    picLogo.Enabled = _EnquiryBook.IsExistOnServer
                    lblMsg1.Visible = _EnquiryBook.IsExistOnServer
                    lblMsg2.Visible = _EnquiryBook.IsExistOnServer
                    If _EnquiryBook.IsExistOnServer Then
                        ' The stored logo is copied in only while the picture box is empty, so a
                        ' file the user has just picked is not overwritten when they switch back
                        ' to this tab.
                        If picLogo.Image Is Nothing Then
                            picLogo.Image = _EnquiryBook.CompanyLogo
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Dim openFD As New OpenFileDialog

        With openFD
            .InitialDirectory = Application.StartupPath

            ' The three filters are listed in order, and FilterIndex 1 starts the dialog on jpg.
            .Filter = "jpg files (*.jpg)|*.jpg|gif files (*.gif)|*.gif|bmp files (*.bmp)|*.bmp"
            .FilterIndex = 1
            .RestoreDirectory = True
            If .ShowDialog = DialogResult.OK Then
                Dim fs As System.IO.FileStream = Nothing
                If .CheckFileExists Then
                    Try
                        fs = New System.IO.FileStream(.FileName, IO.FileMode.Open, IO.FileAccess.Read)

                        ' 102400 bytes is 100 KB, the limit in the message. The stream is opened
                        ' only to read the length. Exit Sub still runs the Finally block, so the
                        ' stream is closed on that path too.
                        If fs.Length > 102400 Then
                            OTIISMessageBox.Show("Maximum size of the image file is 100KB", _
                            "Exceed Max Size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        ' The stream is closed before Image.FromFile opens the same file.
                        If Not fs Is Nothing Then
                            fs.Close()
                            fs = Nothing
                        End If

                        Dim oldLogo As Image = Nothing
                        ' The previous picture is disposed only if it came from an earlier file
                        ' pick, shown by a non-empty path box. A logo placed there from the record
                        ' on the tab change is left alone.
                        If txtFilePath.Text.Length > 0 Then oldLogo = picLogo.Image
                        txtFilePath.Text = .FileName
                        ' The new image is assigned before the old one is disposed, so the picture
                        ' box never holds a disposed image.
                        picLogo.Image = Image.FromFile(.FileName, False)
                        If Not oldLogo Is Nothing Then oldLogo.Dispose()
                    Catch ex As Exception
                        ' Any failure, whether opening, reading the length or decoding the image,
                        ' ends here. The path box and picture keep their previous values whenever
                        ' the failure happens before they are assigned.
                        OTIISMessageBox.Show("This file cannot be loaded " & vbNewLine & ex.ToString, _
                            "Error in file loading", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Finally
                        If Not fs Is Nothing Then
                            fs.Close()
                            fs = Nothing
                        End If
                    End Try
                Else
                    OTIISMessageBox.Show("File was not found", _
                           "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                End If

            End If

        End With
    End Sub


    ''' <summary>
    ''' Every guarantor box is cleared first, so nothing from an earlier record stays when
    ''' _EnquiryBook is Nothing. The two date pickers are not reset in that case.
    ''' </summary>
    Private Sub LoadGuarantor()
        txtGuarantorName.Text = ""
        txtAltGuarantorName.Text = ""
        txtGuarantorAddress.Text = ""
        txtAltGuarantorAddress.Text = ""
        txtGuarantorContactNo.Text = ""
        txtDriverLicense.Text = ""
        txtDLIssuePlace.Text = ""
        txtPassportNo.Text = ""
        txtPPIssuePlace.Text = ""

        If Not _EnquiryBook Is Nothing Then
            txtGuarantorName.Text = _EnquiryBook.GuarantorName
            txtAltGuarantorName.Text = _EnquiryBook.AltGuarantorName
            txtGuarantorAddress.Text = _EnquiryBook.GuarantorAddress
            txtAltGuarantorAddress.Text = _EnquiryBook.AltGuarantorAddress
            txtGuarantorContactNo.Text = _EnquiryBook.GuarantorContactNo
            txtDriverLicense.Text = _EnquiryBook.DriverLicenceNo
            txtDLIssuePlace.Text = _EnquiryBook.DriverLicenceIssuePlace
            txtPassportNo.Text = _EnquiryBook.PassportNo
            txtPPIssuePlace.Text = _EnquiryBook.PassportIssuePlace
            dtpPPDate.Value = _EnquiryBook.PassportIssueDate
            dtpDLDate.Value = _EnquiryBook.DriverLicenceIssueDate
        End If
    End Sub

    ''' <summary>
    ''' Writes the guarantor boxes back into the record. It is called only from btnOK_Click in Edit
    ''' mode, after validation.
    ''' </summary>
    Private Sub UpdateGuarantor()

        _EnquiryBook.GuarantorName = txtGuarantorName.Text
        _EnquiryBook.AltGuarantorName = txtAltGuarantorName.Text
        _EnquiryBook.GuarantorAddress = txtGuarantorAddress.Text
        _EnquiryBook.AltGuarantorAddress = txtAltGuarantorAddress.Text
        _EnquiryBook.GuarantorContactNo = txtGuarantorContactNo.Text
        _EnquiryBook.DriverLicenceNo = txtDriverLicense.Text
        _EnquiryBook.DriverLicenceIssuePlace = txtDLIssuePlace.Text
        _EnquiryBook.PassportNo = txtPassportNo.Text
        _EnquiryBook.PassportIssuePlace = txtPPIssuePlace.Text
        _EnquiryBook.PassportIssueDate = dtpPPDate.Value
        _EnquiryBook.DriverLicenceIssueDate = dtpDLDate.Value
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' CurrentRowIndex is -1 when no row is selected. Otherwise the grid row index is used
        ' directly as the follow-up item index in the record.
        If dgFollowUpItem.CurrentRowIndex > -1 Then
            Dim frmEditFollowUpItem As New frmFollowUpItem
            frmEditFollowUpItem.MdiParent = MdiParent
            frmEditFollowUpItem.ShowEdit(_EnquiryBook.GetFollowUpItem(dgFollowUpItem.CurrentRowIndex))
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmAddFollowUpItem As New frmFollowUpItem
        frmAddFollowUpItem.MdiParent = MdiParent
        ' The new follow-up form is given the whole record, so the item it creates belongs to this
        ' enquiry.
        frmAddFollowUpItem.ShowAdd(_EnquiryBook)

    End Sub
    Private Sub dgFollowUpItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFollowUpItem.DoubleClick
        ' Double-clicking the grid behaves the same as pressing Select.
        btnSelect_Click(sender, e)
    End Sub

    Private Sub dgFollowUpItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFollowUpItem.CurrentCellChanged
        If TypeOf sender Is DataGrid Then
            Dim dg As DataGrid
            dg = CType(sender, DataGrid)
            If dg.CurrentRowIndex > -1 Then
                ' Selects the whole row of the current cell, so the highlighted row is the one
                ' btnSelect_Click opens.
                dg.Select(dg.CurrentRowIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Skipped in Add mode. This matches ValidateEntry, which does not check the value-add boxes in
    ''' that mode.
    ''' </summary>
    Private Sub UpdateProposedPackage()
        If CurrentMode <> Mode.Add Then
            _EnquiryBook.Description1 = txtDesc1.Text
            _EnquiryBook.Description2 = txtDesc2.Text
            UpdateValueAdd()
            UpdateSuiteDeal()
        End If
    End Sub

    ''' <summary>
    ''' Copies the form's value-add counts into the record. These counts are the same ones
    ''' GetTotalAmortisedCost prices.
    ''' </summary>
    Private Sub UpdateValueAdd()
        _EnquiryBook.NoOfCabinet = NoOfFilingCabinet
        _EnquiryBook.NoOfVisitorChair = NoOfVisitorChair
        _EnquiryBook.NoOfExecutiveDesk = NoOfExecutiveDesk
        _EnquiryBook.NoOfExecutiveChair = NoOfExecutiveChair
        _EnquiryBook.NoOfHottdesk = NoOfHottdesk
        _EnquiryBook.NoOfExtension = NoOfPhoneConnection
        _EnquiryBook.NoOfSmartOffice = NoOfSmartOffice
    End Sub

    ''' <summary>
    ''' Keeps suite deals 1 to 3 in step with the break-down choice. Index 0 keeps only deal 1,
    ''' index 1 keeps deals 1 and 2, and any other index keeps all three. Each kept deal is updated
    ''' in place, or added if it is missing. Rates are entered as percentages and stored as
    ''' fractions, so a DealRate1 of 15 is saved as 0.15.
    ''' </summary>
    Private Sub UpdateSuiteDeal()
        Dim thes As EnquiryBookSuiteDeal

        thes = _EnquiryBook.GetEnquiryBookSuiteDeal(1)
        If thes Is Nothing Then
            _EnquiryBook.AddEnquiryBookSuiteDeal(1, DealMonth1, DealRate1 / 100)
        End If
        If Not thes Is Nothing Then
            thes.DealMonth = DealMonth1
            thes.DealRate = DealRate1 / 100
        End If
        ' Choosing fewer deals removes the higher-numbered ones that an earlier save may have
        ' created.
        If cboBreakDown.SelectedIndex = 0 Then
            _EnquiryBook.RemoveEnquiryBookSuiteDeal(2)
            _EnquiryBook.RemoveEnquiryBookSuiteDeal(3)

            Exit Sub
        End If

        thes = _EnquiryBook.GetEnquiryBookSuiteDeal(2)
        If thes Is Nothing Then
            _EnquiryBook.AddEnquiryBookSuiteDeal(2, DealMonth2, DealRate2 / 100)
        Else
            thes.DealMonth = DealMonth2
            thes.DealRate = DealRate2 / 100
        End If
        If cboBreakDown.SelectedIndex = 1 Then
            _EnquiryBook.RemoveEnquiryBookSuiteDeal(3)

            Exit Sub
        End If

        thes = _EnquiryBook.GetEnquiryBookSuiteDeal(3)
        If thes Is Nothing Then
            _EnquiryBook.AddEnquiryBookSuiteDeal(3, DealMonth3, DealRate3 / 100)
        Else
            thes.DealMonth = DealMonth3
            thes.DealRate = DealRate3 / 100
        End If


    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, ValidateEntry has already set the status message and focus, and
        ' the form stays open.
        If ValidateEntry() Then
            _EnquiryBook.EnquiryDate = DTEnquiryDate.Value
            _EnquiryBook.FirstName = txtFirstname.Text
            _EnquiryBook.LastName = txtLastname.Text
            _EnquiryBook.AltFirstname = txtAltFirstname.Text
            _EnquiryBook.AltLastname = txtAltLastname.Text
            _EnquiryBook.CompanyName = txtCompanyName.Text
            _EnquiryBook.AltCompanyName = txtAltCompanyName.Text
            _EnquiryBook.ApproxStartDate = DTStartDate.Value
            _EnquiryBook.AddressLine1 = txtAddressLine1.Text
            _EnquiryBook.AddressLine2 = txtAddressLine2.Text
            _EnquiryBook.AddressLine3 = txtAddressLine3.Text
            _EnquiryBook.AltAddressLine1 = txtAltAddressLine1.Text
            _EnquiryBook.AltAddressLine2 = txtAltAddressLine2.Text
            _EnquiryBook.AltAddressLine3 = txtAltAddressLine3.Text
            _EnquiryBook.PostCode = txtPostCode.Text
            _EnquiryBook.Title = txtTitle.Text
            _EnquiryBook.ReferredBy = txtReferedBy.Text
            _EnquiryBook.Ad = txtAd.Text
            _EnquiryBook.Agent = txtAgent.Text
            _EnquiryBook.TypeOfBusiness = SelectedIndustryID


            _EnquiryBook.Position = txtPosition.Text
            _EnquiryBook.Mobile = txtMobile.Text
            _EnquiryBook.Phone = txtPhone.Text
            _EnquiryBook.Fax = txtFax.Text
            _EnquiryBook.Mobile = txtMobile.Text
            _EnquiryBook.WebAddress = txtWebAddress.Text
            _EnquiryBook.Email = txtEmail.Text
            ' CInt can run here because ValidateEntry has already rejected a blank, non-numeric or
            ' negative people count.
            _EnquiryBook.NoOfPeople = CInt(txtNoOfPeople.Text)
            _EnquiryBook.Note = txtNote.Text
            ' Each combo's selected index is used directly as the lookup key into the system lists
            ' for status, site type and source.
            _EnquiryBook.EnquiryStatus = theSystem.GetEnquiryStatus(cboEnquiryStatus.SelectedIndex)
            _EnquiryBook.EnquiryType = theSystem.GetSiteType(cboEnquiryType.SelectedIndex)
            _EnquiryBook.EnquirySource = theSystem.GetEnquirySource(cboEnquirySource.SelectedIndex)

            ' An ExternalException from storing the image is caught and nothing is shown. Any
            ' other exception shows a warning. In both cases saving goes on without the logo.
            If Not picLogo.Image Is Nothing Then
                Try
                    _EnquiryBook.CompanyLogo = picLogo.Image
                Catch ExtERRor As Runtime.InteropServices.ExternalException
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message & vbNewLine & "Please contact your local support team for more information", _
                            "Cannot save Image File", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                End Try
            End If

            If CurrentMode = Mode.Add Then
                ' Only a new record is attached to the current site. An edited record is already
                ' there.
                CurrentSite.AddEnquiryBook(_EnquiryBook)
            Else
                UpdateProposedPackage()
                UpdateGuarantor()
            End If

            ' DialogResult must be set to OK before Close, because the Closing handler deletes a
            ' new record for any other result.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmWizard As New frmClientSetUpWizard
        frmWizard.StartPosition = FormStartPosition.CenterScreen
        frmWizard.ShowForm()
    End Sub

    Private Sub frmEnquiryBook_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' A record in Add mode that is closed by Cancel, the close box or any path other than OK
        ' is deleted.
        If Not Me.DialogResult = DialogResult.OK And CurrentMode = Mode.Add Then
            _EnquiryBook.Delete()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and the first failure wins: it sets the status bar, focuses the
    ''' control and returns False. Values are trimmed first, so a box holding only spaces counts as
    ''' empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean


        If txtFirstname.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter first name"
            Me.txtFirstname.Focus()
            Return False
        End If

        If txtNoOfPeople.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtNoOfPeople.Focus()
            Return False
        End If


        If txtPhone.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter Contact Phone Number"
            Me.txtPhone.Focus()
            Return False
        End If


        ' The count must parse as a number and not be negative. For example, "abc" and "-3" are
        ' rejected, while "5" passes.
        If (Not IsNumeric(Me.txtNoOfPeople.Text.Trim) Or Val(Me.txtNoOfPeople.Text.Trim) < 0) And Me.txtNoOfPeople.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtNoOfPeople.Focus()
            Return False
        End If

        ' Index 0 of the business type list is treated as no selection. The address tab is brought
        ' to the front so the focused combo can be seen.
        If Me.cboBusinessType.SelectedIndex <= 0 Then
            Me.TabControl1.SelectedTab = tbpAddress
            Me.StatusBarPanel1.Text = "Please select the type of business"
            Me.cboBusinessType.Focus()
            Return False
        End If

        ' In Add mode the value-add boxes and proposal items are not saved, so they are not
        ' checked.
        If CurrentMode = Mode.Add Then Return True

        ' The same rule applies to each value-add box. A blank box passes, but non-numeric or
        ' negative text is rejected.
        If (Not IsNumeric(Me.txtCabinet.Text.Trim) Or Val(Me.txtCabinet.Text.Trim) < 0) And Me.txtCabinet.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtCabinet.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtChairs.Text.Trim) Or Val(Me.txtChairs.Text.Trim) < 0) And Me.txtChairs.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtChairs.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtSuiteDesk.Text.Trim) Or Val(Me.txtSuiteDesk.Text.Trim) < 0) And Me.txtSuiteDesk.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtSuiteDesk.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtExtension.Text.Trim) Or Val(Me.txtExtension.Text.Trim) < 0) And Me.txtExtension.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtExtension.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtNoOfHottdesk.Text.Trim) Or Val(Me.txtNoOfHottdesk.Text.Trim) < 0) And Me.txtNoOfHottdesk.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtNoOfHottdesk.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtSmartOffice.Text.Trim) Or Val(Me.txtSmartOffice.Text.Trim) < 0) And Me.txtSmartOffice.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtSmartOffice.Focus()
            Return False
        End If
        If (Not IsNumeric(Me.txtVisitorChair.Text.Trim) Or Val(Me.txtVisitorChair.Text.Trim) < 0) And Me.txtVisitorChair.Text.Trim.Length > 0 Then
            Me.StatusBarPanel1.Text = "Invalid Entry, please enter positive integer value"
            Me.txtVisitorChair.Focus()
            Return False
        End If
        ' All seven value-add proposal items must be set up for the site before Edit mode can
        ' save. Their list prices are needed when pricing the value-add counts.
        If CurrentSite.GetProposalItem(OTIISProposalItemType.ExecutiveChair) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.ExecutiveDesk) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.FilingCabinet) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.HotDeskStorage) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.PhoneConnection) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.SmartOffice) Is Nothing OrElse _
        CurrentSite.GetProposalItem(OTIISProposalItemType.VisitorChairs) Is Nothing _
        Then
            OTIISMessageBox.Show("Propsal Items have not been configured yet for the current site" & _
             "Please configure the items prior to update 'Value Add data' to Enquiry.", _
            "Propsal Item Not Configured", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Me.StatusBarPanel1.Text = "Proposal Item has not been configured for this site. "
            Return False
        End If


        Return True
    End Function


    Private Sub txtNoOfPeople_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNoOfPeople.Validating
        If TypeOf sender Is TextBox Then
            Dim txt As TextBox = CType(sender, TextBox)
            If txt.Text.Trim.Length = 0 Then
                ' A blank people count becomes 1 when the box loses focus.
                txt.Text = 1
            End If
        End If

    End Sub

    Private Sub txtNoOfPeople_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CurrentMode <> Mode.Add Then
            Dim No As Integer
            ' Val reads the leading number and gives 0 for text it cannot read. The default button
            ' is No.
            No = CInt(Val(Me.txtNoOfPeople.Text))
            If OTIISMessageBox.Show("Do you want to update Proposal data for the number of " & No & " people?", _
              "Update Proposal", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' On Yes, the people count is copied to the hot desk, extension and smart office
                ' counts. For example, a count of 4 sets all three boxes to 4.
                Me.txtNoOfHottdesk.Text = No
                Me.txtExtension.Text = No
                Me.txtSmartOffice.Text = No
            End If
        End If
    End Sub

    Private Sub txtNoOfPeople_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoOfPeople.KeyPress, txtVisitorChair.KeyPress, txtSuiteDesk.KeyPress, txtChairs.KeyPress, txtCabinet.KeyPress, txtNoOfHottdesk.KeyPress, txtExtension.KeyPress, txtSmartOffice.KeyPress
        ' A key is rejected when ValidateIntegerKeyPress marks it handled, and the status bar then
        ' shows the hint.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Decimal entry is filtered the same way through ValidateDecimalKeyPress.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Adds the option's total rental charge to each value-add list price multiplied by its count.
    ''' For example, a rental of 1000 plus 2 phone connections at 25 gives 1050.
    ''' </summary>
    Private Function GetTotalAmortisedCost(ByVal OptionNo As Integer) As Decimal
        Dim Total As Decimal = 0
        Total += TotalRentalCharge(OptionNo)
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.PhoneConnection) * NoOfPhoneConnection
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.SmartOffice) * NoOfSmartOffice
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.HotDeskStorage) * NoOfHottdesk
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.ExecutiveChair) * NoOfExecutiveChair
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.ExecutiveDesk) * NoOfExecutiveDesk
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.VisitorChairs) * NoOfVisitorChair
        Total += _EnquiryBook.GetValuAddListPrice(OTIISProposalItemType.FilingCabinet) * NoOfFilingCabinet
        ' The total is rounded to 2 places for currencies with decimals and to whole units
        ' otherwise. Decimal.Round rounds halves to even, so 1050.5 becomes 1050.
        If CurrentSite.Country.Currency.UseDecimal = True Then
            Return Decimal.Round(Total, 2)
        Else
            Return Decimal.Round(Total, 0)
        End If

    End Function

    ''' <summary>
    ''' DealRate is a percentage here, not the stored fraction. For example, a rental charge of
    ''' 1000, 3 months and a rate of 10 gives 1000 × 3 × 10 / 100 = 300.
    ''' </summary>
    Private Function GetDealAmount(ByVal OptionNo As Integer, ByVal DealMonth As Integer, ByVal DealRate As Decimal) As Decimal
        If DealRate > 0 Then
            Return Me.TotalRentalCharge(OptionNo) * DealMonth * DealRate / 100
        ElseIf DealRate = 100 Then
            Return Me.TotalRentalCharge(OptionNo) * DealMonth      'rate = 100 mean break even when the client agree to stay certain number of months
        Else
            ' A rate of zero or below gives no deal amount.
            Return 0
        End If
    End Function

End Class
