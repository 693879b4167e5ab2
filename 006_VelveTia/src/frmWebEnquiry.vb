' A read-only form that shows one web enquiry. ShowWebEnquiry is the entry point: it stores the
' enquiry in a field, applies the site culture to both grids, copies the enquiry's values into
' text boxes and radio buttons, lets two helpers fill the booking and enquiry-type boxes from the
' stored field, binds the location and product lists to the grids, and then shows the form. The
' grid handlers keep the whole current row highlighted.
Option Strict On
Option Explicit On

Imports OTIISSystemLib

Public Class frmWebEnquiry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only by ShowWebEnquiry, and the helper methods read it, so it must be assigned before
    ''' they run.
    ''' </summary>
    Dim _WebEnquiry As OTIISSystemLib.WebEnquiry

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Subroutines"

    Friend Sub ShowWebEnquiry(ByVal MyEnquiry As OTIISSystemLib.WebEnquiry)
        _WebEnquiry = MyEnquiry
        ' Runs before the grids are bound, so their column styles already carry the site culture
        ' when data first appears.
        Me.FormatDataGrid()

        Me.txtCompanyName.Text = _WebEnquiry.CompanyName
        Me.txtEmail.Text = _WebEnquiry.Email
        Me.txtFirstname.Text = _WebEnquiry.Firstname
        Me.txtLastname.Text = _WebEnquiry.Lastname
        Me.txtPhone.Text = _WebEnquiry.PhoneNo
        Me.txtTitle.Text = _WebEnquiry.Title
        Me.txtEnquiryType.Text = _WebEnquiry.Firstname

        Me.txtLocationToTour.Text = _WebEnquiry.LocationToTour

        ' Any contact method other than Email selects the phone button.
        If _WebEnquiry.ContactMethod = OTIISSystemLib.OTIISContactMethodType.Email Then
            Me.rbtnEmail.Checked = True
        Else
            Me.rbtnPhone.Checked = True
        End If

        Me.txtComments.Text = _WebEnquiry.Commetns
        Me.txtEnquiryDate.Text = _WebEnquiry.EnquiryDate.ToShortDateString & " " & _WebEnquiry.EnquiryDate.ToShortTimeString

        Me.LoadBookTourdate()
        ' Replaces the enquiry type box text set earlier with a description looked up by ID.
        Me.LoadEnquiryType()
        Me.dgMyLocation.DataSource = _WebEnquiry.GetAllMyLocations()
        Me.dgMyProduct.DataSource = _WebEnquiry.GetAllMyProducts()
        Me.StatusBarPanel1.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadBookTourdate()
        Me.chkBookTour.Checked = _WebEnquiry.HasBookTour

        ' Without a booked tour, BookTourDateTime is not read and both boxes show "N/A".
        If _WebEnquiry.HasBookTour Then
            Me.txtBookTourDate.Text = _WebEnquiry.BookTourDateTime.ToShortDateString
            Me.txtBookTourTime.Text = _WebEnquiry.BookTourDateTime.ToShortTimeString
        Else
            Me.txtBookTourDate.Text = "N/A"
            Me.txtBookTourTime.Text = "N/A"
        End If

    End Sub

    Private Sub LoadEnquiryType()
        Dim oEnquiryType As OTIISSystemLib.WebEnquiryType

        ' Scans the system's enquiry types in order and stops at the first matching ID; if nothing
        ' matches, the box shows "N/A".
        For Each oEnquiryType In Globals.theSystem.WebEnquiryTypes
            If oEnquiryType.EnquiryTypeID = _WebEnquiry.EnquiryTypeID Then
                Me.txtEnquiryType.Text = oEnquiryType.Description
                Return
            End If
        Next

        Me.txtEnquiryType.Text = "N/A"
    End Sub

    Private Sub dgMyProduct_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMyProduct.CurrentCellChanged
        ' CurrentRowIndex is -1 when there is no current row, so the guard skips that case;
        ' otherwise the whole row is selected, not just one cell.
        If Me.dgMyProduct.CurrentRowIndex > -1 Then Me.dgMyProduct.Select(Me.dgMyProduct.CurrentRowIndex)
    End Sub

    Private Sub dgMyLocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMyLocation.CurrentCellChanged
        If Me.dgMyLocation.CurrentRowIndex > -1 Then Me.dgMyLocation.Select(Me.dgMyLocation.CurrentRowIndex)
    End Sub

    Private Sub FormatDataGrid()
        Dim oTableStyle As DataGridTableStyle
        Dim oColStyle As DataGridTextBoxColumn

        ' Loops over the column styles already in the table styles; a grid with no table styles is
        ' left unchanged.
        For Each oTableStyle In Me.dgMyLocation.TableStyles
            For Each oColStyle In oTableStyle.GridColumnStyles
                oColStyle.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next

        For Each oTableStyle In Me.dgMyProduct.TableStyles
            For Each oColStyle In oTableStyle.GridColumnStyles
                oColStyle.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
