' Shows a modal dialog where the user picks a site and a credit card type, then adds matching
' parameters to the caller's report parameter list. ShowReportByCreditCard keeps the report and
' list, fills both combo boxes and blocks in ShowDialog. On OK, ValidateEntry checks both
' selections and records the chosen card, and only then are the @SiteID and @CardTypeID parameters
' added. Cancel leaves the list unchanged, so the caller tells the outcomes apart through
' DialogResult.
Option Strict On
Imports OTIISSystemLib
Imports DocGenLib
Public Class frmReportBySiteAndCreditCard
    Inherits System.Windows.Forms.Form

    Private _Report As DocTemplate
    Private _CreditCard As CreditCardType
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Arr is changed in place: entries are added to it only when OK passes validation.
    ''' </summary>
    Friend Sub ShowReportByCreditCard(ByVal Arr As ArrayList, ByVal Report As DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        LoadCreditCard()
        LoadSiteList()

        StatusBarPanel1.Text = ""
        Me.ShowDialog()
    End Sub

    Private Sub LoadCreditCard()
        cboCreditCard.Items.Clear()
        Dim i As Integer
        ' Card combo index i equals the card's index in theSystem, so SelectedIndex can be passed
        ' straight back to GetCreditCard.
        For i = 0 To theSystem.CreditCardTypeCount - 1
            cboCreditCard.Items.Add(theSystem.GetCreditCard(i).Description)
        Next
        If cboCreditCard.Items.Count > 0 Then cboCreditCard.SelectedIndex = 0
    End Sub

    Private Sub LoadSiteList()
        Dim i As Integer
        Dim oSite As Site

        ' _SiteList is filled first, and names are added in the same order, so combo index i is
        ' _SiteList item i. GetSiteID depends on this.
        LoadAvailbleSiteList()
        cboSite.Items.Clear()
        Dim DefaultIndex As Integer = -1
        Dim n As Integer = _SiteList.Count - 1
        For i = 0 To n
            oSite = CType(_SiteList.Item(i), Site)
            cboSite.Items.Add(oSite.SiteName)
            ' Preselects the current site when it is among the active allocated sites, otherwise
            ' the first one. With no sites the combo is disabled, and OK is rejected because
            ' SelectedIndex stays -1.
            If CurrentSite.SiteID = oSite.SiteID Then
                DefaultIndex = i
            End If
        Next

        If DefaultIndex > -1 Then
            cboSite.SelectedIndex = DefaultIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If
    End Sub


    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList

        Dim i As Integer
        Dim oSite As Site
        Dim n As Integer = CurrentUser.AllocatedSiteCount - 1
        For i = 0 To n
            oSite = CurrentUser.GetAllocatedSite(i)
            If oSite.ActiveSite Then
                _SiteList.Add(oSite)
            End If
        Next

        ' The sort runs before the combo is filled, so the displayed order follows the Site
        ' comparison.
        _SiteList.Sort()
    End Sub

    Private Sub SetCreditCardParam()
        Dim n As Integer = _Report.DocParamInfoCount - 1
        Dim i As Integer
        Dim oGDParam As DocGenLib.DocGenWebReference.DGParameter
        Dim oDocParam As DocParamInfo
        For i = 0 To n
            oDocParam = _Report.GetDocParamInfo(i)
            ' Names are compared case-insensitively. The report's own spelling is kept, and one
            ' parameter is added for each matching entry. If no entry matches, nothing is added.
            If oDocParam.ParamName.ToUpper = "@CardTypeID".ToUpper Then
                oGDParam = New DocGenLib.DocGenWebReference.DGParameter
                oGDParam.Param = oDocParam.ParamName
                ' The ID passes through Integer so it is sent as plain numeric text, for example 3
                ' becomes "3".
                oGDParam.ParamValue = CStr(CInt(_CreditCard.CardTypeID))
                _DocParamArr.Add(oGDParam)

            End If
        Next

    End Sub

    Private Sub SetSiteIDParam()
        Dim n As Integer = _Report.DocParamInfoCount - 1
        Dim i As Integer
        Dim oGDParam As DocGenLib.DocGenWebReference.DGParameter
        Dim oDocParam As DocParamInfo
        For i = 0 To n
            oDocParam = _Report.GetDocParamInfo(i)
            If oDocParam.ParamName.ToUpper = "@SiteID".ToUpper Then
                oGDParam = New DocGenLib.DocGenWebReference.DGParameter
                oGDParam.Param = oDocParam.ParamName
                oGDParam.ParamValue = GetSiteID()
                _DocParamArr.Add(oGDParam)
            End If
        Next
    End Sub

    Private Function GetSiteID() As String
        Dim oSite As Site
        ' SelectedIndex is valid here because ValidateEntry already rejected -1.
        oSite = CType(_SiteList.Item(cboSite.SelectedIndex), Site)
        Return oSite.SiteID
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub SetUpAllParams()
        ' Runs only after ValidateEntry has set _CreditCard, which SetCreditCardParam reads.
        SetSiteIDParam()
        SetCreditCardParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboSite.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select Site"
            Return False
        End If

        If cboCreditCard.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select CreditCard Type"
            Return False
        End If

        ' Reads the card again from the current selection, so the value matches what is shown when
        ' the parameters are built.
        _CreditCard = theSystem.GetCreditCard(cboCreditCard.SelectedIndex)

        Return True
    End Function

    Private Sub cboCreditCard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCreditCard.SelectedIndexChanged
        ' The guard skips -1, for example after the items are cleared, so GetCreditCard never gets
        ' an invalid index.
        If cboCreditCard.SelectedIndex > -1 Then
            _CreditCard = theSystem.GetCreditCard(cboCreditCard.SelectedIndex)
        End If
    End Sub
End Class
