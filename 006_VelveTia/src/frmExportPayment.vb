' Windows Forms dialog that gathers export settings for a payment CSV file and hands them to the
' current site's file generator. ShowExportPayment fills the encoding, expiry-format and
' payment-type lists, picks comma as the delimiter and opens the form modally. Choosing a payment
' type fills the path box with a default name. On OK, ValidateEntry checks the choices and the
' target folder, then the read-only properties turn the control states into the encoding,
' delimiter and expiry format passed to GenerateProposedPaymentFile. Failures are shown to the
' user and logged, and the form stays open.
Option Explicit On

Imports System.IO
Imports System.Text

Public Class frmExportPayment

    '---------------------------------------------------------------------------------------
    ' member variables
    '---------------------------------------------------------------------------------------
    Private _Encoding As Encoding
    ''' <summary>
    ''' Each of these fields holds the last value its property computed, since every property read
    ''' recomputes from the controls.
    ''' </summary>
    Private _Delimiter As Char
    Private _ExpiryDateFormat As OTIISSystemLib.OTIISExpiryDateFormat
    ''' <summary>
    ''' Holds only the file name, without the folder; btnBrowse reads it directly, so it holds
    ''' whatever the last DefaultFileName read produced.
    ''' </summary>
    Private _DefaultFileName As String

    '---------------------------------------------------------------------------------------
    ' property procedures
    '---------------------------------------------------------------------------------------
    Private ReadOnly Property DefaultFileName() As String
        Get
            ' The comparisons rely on LoadPaymentType adding exactly "CC" and "DD".
            If cboPaymentType.SelectedItem = "CC" Then
                _DefaultFileName = "Credit Card -"
            ElseIf cboPaymentType.SelectedItem = "DD" Then
                _DefaultFileName = "DirectDebit -"
            End If
            ' For "CC" and site ID "S1" in March this gives "Credit Card -S1-Mar" plus the
            ' four-digit year and ".csv". The month name is the abbreviated form for the current
            ' culture.
            _DefaultFileName = _DefaultFileName + Globals.CurrentSite.SiteID & "-" & MonthName(Now.Month, True) & CStr(Now.Year) & ".csv"
            Return OTIISSystemLib.OTIISSystem.CSVFileDefaultFilePath & _DefaultFileName
        End Get
    End Property

    ''' <summary>
    ''' When no option button is checked, the previous cached character is returned.
    ''' ShowExportPayment checks comma, so one option is set.
    ''' </summary>
    Private ReadOnly Property Delimiter() As Char
        Get

            If rbtnSemicolon.Checked = True Then
                _Delimiter = ";"c
            ElseIf rbtnSpace.Checked = True Then
                _Delimiter = " "c
            ElseIf rbtnTab.Checked = True Then
                _Delimiter = ControlChars.Tab
            ElseIf rbtnComma.Checked = True Then
                _Delimiter = ","c
            ElseIf rbtnOther.Checked = True Then
                ' Only the first character is used, so the text " ;" gives a space. ValidateEntry
                ' rejects only text that is blank after trimming.
                _Delimiter = CType(Microsoft.VisualBasic.Left(txtDelimiter.Text, 1), Char)
            End If
            Return _Delimiter
        End Get
    End Property

    Private ReadOnly Property Encoder() As Encoding
        Get
            ' Each index matches an item's position in LoadEncoding, so reordering that list
            ' changes which encoding is used.
            Select Case cboEncoding.SelectedIndex
                Case 0
                    _Encoding = Encoding.Default
                Case 1
                    _Encoding = Encoding.Unicode
                Case 2
                    _Encoding = Encoding.ASCII
                Case 3
                    _Encoding = Encoding.UTF7
                Case 4
                    _Encoding = Encoding.UTF8
            End Select
            Return _Encoding
        End Get
    End Property

    Private ReadOnly Property SelectedExpiryFormat() As OTIISSystemLib.OTIISExpiryDateFormat
        Get
            ' The indexes follow LoadFormat's order: index 0 "YY/MM" maps to dtYYMM, and index 2
            ' "MMYY" maps to dtMMYY_NoDash.
            Select Case cboFormat.SelectedIndex
                Case 0
                    _ExpiryDateFormat = OTIISSystemLib.OTIISExpiryDateFormat.dtYYMM
                Case 1
                    _ExpiryDateFormat = OTIISSystemLib.OTIISExpiryDateFormat.dtMMYY
                Case 2
                    _ExpiryDateFormat = OTIISSystemLib.OTIISExpiryDateFormat.dtMMYY_NoDash
                Case 3
                    _ExpiryDateFormat = OTIISSystemLib.OTIISExpiryDateFormat.dtYYMM_NoDash
            End Select
            Return _ExpiryDateFormat
        End Get
    End Property

    '---------------------------------------------------------------------------------------
    ' method procedures
    '---------------------------------------------------------------------------------------
    Friend Sub ShowExportPayment()
        LoadEncoding()
        LoadFormat()
        ' Setting the payment type index from -1 to 0 raises SelectedIndexChanged, which puts the
        ' default path in txtFilePath before the form is shown.
        LoadPaymentType()
        txtDelimiter.Text = ""
        txtDelimiter.Enabled = rbtnOther.Checked
        ' If "Other" had been checked, this unchecks it, and its CheckedChanged handler disables
        ' the delimiter box again.
        rbtnComma.Checked = True
        StatusBarPanel1.Text = ""
        Me.ShowDialog()
    End Sub

    Private Sub LoadEncoding()
        cboEncoding.Items.Clear()
        cboEncoding.Items.Add("- Default - ")
        cboEncoding.Items.Add("- UniCode - ")
        cboEncoding.Items.Add("- ASCII - ")
        cboEncoding.Items.Add("- UTF7 - ")
        cboEncoding.Items.Add("- UTF8 - ")
        cboEncoding.SelectedIndex = 0
    End Sub

    Private Sub LoadFormat()
        cboFormat.Items.Clear()
        cboFormat.Items.Add("YY/MM")
        cboFormat.Items.Add("MM/YY")
        cboFormat.Items.Add("MMYY")
        cboFormat.Items.Add("YYMM")
        cboFormat.SelectedIndex = 0
    End Sub

    Private Sub LoadPaymentType()
        cboPaymentType.Items.Clear()
        cboPaymentType.Items.Add("CC")
        cboPaymentType.Items.Add("DD")
        cboPaymentType.SelectedIndex = 0
    End Sub

    '---------------------------------------------------------------------------------------
    ' event procedures
    '---------------------------------------------------------------------------------------
    Private Sub cboPaymentType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaymentType.SelectedIndexChanged
        ' This reads DefaultFileName, which also refreshes the cached name that btnBrowse offers.
        txtFilePath.Text = DefaultFileName
    End Sub

    Private Sub rbtnOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnOther.CheckedChanged
        txtDelimiter.Enabled = rbtnOther.Checked
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim myDlg As SaveFileDialog = New SaveFileDialog
        myDlg.InitialDirectory = OTIISSystemLib.OTIISSystem.CSVFileDefaultFilePath
        myDlg.Filter = "csv files (*.csv)|*.csv|text files (*.txt*)|*.txt*"
        myDlg.FilterIndex = 1
        ' Suggests the name built for the current payment type. RestoreDirectory puts the process
        ' working directory back after the dialog closes.
        myDlg.FileName = _DefaultFileName
        myDlg.RestoreDirectory = True
        myDlg.ValidateNames = True
        If myDlg.ShowDialog() = DialogResult.OK Then
            txtFilePath.Text = myDlg.FileName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' On failure ValidateEntry has already set the status bar text, and the dialog stays
            ' open for correction.
            If ValidateEntry() = False Then Return
            ' The properties are read at click time, so the export uses the current control
            ' states. The delimiter is passed as a one-character string.
            Globals.CurrentSite.GenerateProposedPaymentFile(txtFilePath.Text, Encoder, CStr(Delimiter), SelectedExpiryFormat, CStr(cboPaymentType.SelectedItem))
            OTIISMessageBox.Show("Csv file has successfully been created", "Export Payment", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            OTIISMessageBox.Show(ex.Message, "Error in Generating CSV File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ' The full exception text, including the stack trace, is logged; the user sees only
            ' the message.
            Globals.LogErr(ex.ToString)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The checks run in order, and the first one that fails sets the status text and stops
        ' validation.
        If rbtnOther.Checked AndAlso txtDelimiter.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter the delimiter"
            Return False
        ElseIf cboEncoding.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select the valid encoding"
            Return False
        ElseIf cboFormat.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select the valid format for date"
            Return False
        ElseIf cboPaymentType.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select the output type (CC/DD)"
            Return False
        ElseIf Globals.theSystem.GetPaymentType(CStr(cboPaymentType.SelectedItem)) Is Nothing Then
            StatusBarPanel1.Text = "Please select the output type (CC/DD)"
            Return False
        Else
            ' An empty or malformed path makes FileInfo throw here. btnOK_Click catches that and
            ' reports it as a CSV error.
            Dim myFile As FileInfo = New FileInfo(txtFilePath.Text)
            If myFile.Directory.Exists = False Then
                If OTIISMessageBox.Show("Directory Not Exists, Create new one?", "Create New Directory", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    ' Creates any missing parent folders as well. Answering No cancels the export
                    ' without a status message.
                    myFile.Directory.Create()
                Else
                    Return False
                End If
            End If
        End If
        Return True
    End Function

End Class
