Imports OIAppExceptionMgr.ElmeZo
Imports OTIISSystemLib
Imports ValbeRel.CustomControl.DataGridFormat
Imports OTIISSystemLib.RemoteServices


Public Class frmSelectTravellingClient
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    Dim _Client As OTIISSystemLib.Client
    Dim theView As ClientOnTravelView

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region "Public Method"
    'Purpose: Set Travelling Site
    Friend Sub ShowTravellingSite()

        ' Load before showing so the grid and the count are filled when the window appears.
        LoadClientOnTravelView()

        MyBase.Show()

        btnSelect.Focus()

    End Sub
#End Region

#Region "Private Method"
    'Purpose: Refresh the view by changing check status
    '         of checkbox
    Private Sub chkTravelOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTravelOnly.CheckedChanged

        theView = Globals.CurrentSite.GetAllClientOnTravel(chkTravelOnly.Checked)

        'Bind to DataGrid
        dgClient.DataSource = theView

        ' A view of 12 rows shows "No of Clients:12".
        StatusBarPanel1.Text = "No of Clients:" & theView.Count

    End Sub

    'Purpose: Select row when row is being selected
    Private Sub dgClient_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        If TypeOf (sender) Is DataGrid = True Then
            With CType(sender, DataGrid)
                If .CurrentRowIndex > -1 Then
                    ' Highlight the whole row, since the read-only grid otherwise marks only one
                    ' cell.
                    .Select(.CurrentRowIndex)
                End If
            End With
        End If
    End Sub


    'Purpose: Load the View
    Private Sub LoadClientOnTravelView()

        'Get View from Site
        theView = Globals.CurrentSite.GetAllClientOnTravel(chkTravelOnly.Checked)

        'Bind to DataGrid
        dgClient.DataSource = theView

        StatusBarPanel1.Text = "No of Clients:" & theView.Count

    End Sub

    'Purpose:  Cancel set travelling site
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        MyBase.Dispose()
    End Sub

    'Purpose:  Show set travelling site form for the selected client
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClient.DoubleClick

        ' CurrentRowIndex is -1 when the grid has no current row, such as an empty list, so
        ' nothing opens then.
        If dgClient.CurrentRowIndex > -1 Then
            _Client = theView.GetClient(dgClient.CurrentRowIndex)

            Dim set_travelling_site As New frmSetTravellingSite

            set_travelling_site.ShowSite(_Client)

            ' Reload so the grid and the client count show the site just set.
            LoadClientOnTravelView()

        End If

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        If dgClient.CurrentRowIndex > -1 Then
            _Client = theView.GetClient(dgClient.CurrentRowIndex)

            _Client.ResetTravellingSite()

            ' Reload so the reset shows at once; the row position changes with the new view.
            LoadClientOnTravelView()

        End If

    End Sub

#End Region
End Class
