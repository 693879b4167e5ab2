' Modal dialog where the user confirms or picks a CSV output path and chooses whether to write a
' header row. A caller opens it through one of the ShowCSVRequest overloads, which store the site
' or country, fill the text box from CSVFileName and block until closed. Afterwards the caller
' reads DialogResult, CSVFileName and IncludeHeader.
Imports OTIISSystemLib

Partial Public Class frmCSVReport

#Region " Constructor "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " Enumerations "

    Friend Enum CSVType
        Item = 0
        TSItem = 1
    End Enum

#End Region

#Region " Private Variables "

    Private _FileName As String
    Private SelectedType As CSVType

    Private _Site As Site
    Private _Country As Country

#End Region

#Region " Public Properties "

    Friend ReadOnly Property CSVFileName() As String
        Get
            ' The name is built only while _FileName is Nothing, so later calls on the same form
            ' keep the first or browsed name.
            If _FileName Is Nothing Then
                If SelectedType = CSVType.Item Then
                    ' Format pads month and day to two digits, so month 3 and day 5 give "0305"
                    ' after the four-digit year.
                    _FileName = OTIISSystem.CSVFileDefaultFilePath & "ITEM-" & _Site.SiteID & "-" & Year(Now) & Format(Now.Month, "00") & Format(Now.Day, "00") & ".csv"
                ElseIf SelectedType = CSVType.TSItem Then
                    _FileName = OTIISSystem.CSVFileDefaultFilePath & "TS-" & _Country.CountryCode & "-" & Year(Now) & Format(Now.Month, "00") & Format(Now.Day, "00") & ".csv"
                End If
            End If

            Return _FileName
        End Get
    End Property

    Friend ReadOnly Property IncludeHeader() As Boolean
        Get
            Return chkHeader.Checked
        End Get
    End Property

#End Region

#Region " Methods "

    Friend Sub ShowCSVRequest(ByVal CSVType As CSVType, ByVal Site As Site)
        ' This overload fills only _Site, so CSVFileName must take the Item branch that reads it.
        _Site = Site
        SelectedType = CSVType
        txtFileName.Text = CSVFileName
        StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub

    Friend Sub ShowCSVRequest(ByVal CSVType As CSVType, ByVal Country As Country)
        _Country = Country
        ' Forcing TSItem makes CSVFileName read _Country, the only field this overload sets.
        SelectedType = VelveTia.frmCSVReport.CSVType.TSItem
        txtFileName.Text = CSVFileName
        StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub
#End Region

#Region " Event Handlers "
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' OK tells the caller to use CSVFileName and IncludeHeader; Cancel leaves the dialog
        ' result as Cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim d As New SaveFileDialog
        d.InitialDirectory = txtFileName.Text
        d.Filter = "csv files (*.csv)|*.csv"
        d.FilterIndex = 1
        d.FileName = CSVFileName
        d.OverwritePrompt = True
        d.RestoreDirectory = True
        d.ValidateNames = True

        ' The chosen path replaces the cached name only on OK, so cancelling keeps the default.
        If d.ShowDialog = Windows.Forms.DialogResult.OK Then
            _FileName = d.FileName
            txtFileName.Text = CSVFileName
        End If

    End Sub
#End Region

End Class
