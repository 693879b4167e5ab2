' Form for setting a site's name in one language, either for a site picked from a country's site
' list or for an existing site content record. Callers open it through ShowAdd or ShowEdit, which
' store the needed objects and the mode that the OK handler and validation later branch on. OK
' validates and passes the site ID, language and typed name to Globals.theSystem.UpdateSiteName,
' then closes and disposes the form.
Option Strict On
Option Explicit On 

Imports OTIISSystemLib

Partial Public Class frmSiteContent

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " Page class "

    Private _SiteContent As SiteContent
    Private _Language As Language
    Private _Country As Country
    Private CurrentMode As Mode

    Private ReadOnly Property MyCountry() As Country
        Get
            Return _Country
        End Get
    End Property
    ''' <summary>
    ''' Combo index 0 is the placeholder, so index n maps to MyCountry.Sites(n-1); index 3 gives
    ''' Sites(2), while 0 or -1 gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            Dim i As Integer = cboSite.SelectedIndex
            If i <= 0 Then
                Return Nothing
            Else
                i -= 1
                Return CType(MyCountry.Sites(i), Site)
            End If
        End Get
    End Property
    ''' <summary>
    ''' The country must be stored before LoadSite, which reads MyCountry.Sites.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Country As Country, ByVal Language As Language)

        _Country = Country
        _Language = Language

        CurrentMode = Mode.Add
        txtSiteID.Visible = False
        LoadSite()
        txtSiteName.Text = String.Empty
        txtLanguage.Text = Language.LanguageName
        StatusBarPanel1.Text = String.Empty
        Me.Show()

    End Sub
    ''' <summary>
    ''' The record already fixes the site, so the combo is hidden; _Country stays unset in this
    ''' mode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal SiteContent As SiteContent, ByVal Language As Language)

        CurrentMode = Mode.Edit
        _SiteContent = SiteContent
        cboSite.Visible = False
        txtSiteID.Text = _SiteContent.SiteFullDescription
        txtSiteName.Text = _SiteContent.SiteName
        txtLanguage.Text = Language.LanguageName
        StatusBarPanel1.Text = String.Empty
        Me.Show()

    End Sub
    ''' <summary>
    ''' The placeholder goes first so list positions stay one ahead of Sites indexes, as
    ''' SelectedSite expects.
    ''' </summary>
    Private Sub LoadSite()

        Dim Site As Site

        cboSite.Items.Add("- Please select - ")
        For Each Site In MyCountry.Sites
            cboSite.Items.Add(Site.SiteName)
        Next
        cboSite.SelectedIndex = 0

    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            Select Case CurrentMode
                Case Mode.Add
                    ' ValidateEntry has already ensured SelectedSite is not Nothing here.
                    Globals.theSystem.UpdateSiteName(SelectedSite.SiteID, _Language.LanguageID, txtSiteName.Text)
                Case Mode.Edit
                    Globals.theSystem.UpdateSiteName(_SiteContent.SiteID, _SiteContent.LangaugeCode, txtSiteName.Text)
            End Select

            Me.Close()
            Me.Dispose()
        End If

    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Only Add mode can fail, when the placeholder is still selected.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        Select Case CurrentMode
            Case Mode.Add
                If SelectedSite Is Nothing Then
                    StatusBarPanel1.Text = "Please select target site"
                    cboSite.Focus()

                    Return False
                End If
            Case Mode.Edit
                Return True

        End Select

        Return True

    End Function
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

#End Region

End Class
