<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectOnlineBookingView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectOnlineBookingView))
        Me.chkShowInactive = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkIncSecretary = New System.Windows.Forms.CheckBox
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.cdOnlineBookingView = New MindFusion.Scheduling.WinForms.Calendar
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.cboResourceType = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpBookingDate = New System.Windows.Forms.DateTimePicker
        Me.btnNewCasualUser = New System.Windows.Forms.Button
        Me.btnSearchCasualUser = New System.Windows.Forms.Button
        Me.btnSearchSite = New System.Windows.Forms.Button
        CType(Me.cdOnlineBookingView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkShowInactive
        '
        Me.chkShowInactive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkShowInactive.Location = New System.Drawing.Point(156, 636)
        Me.chkShowInactive.Name = "chkShowInactive"
        Me.chkShowInactive.Size = New System.Drawing.Size(212, 16)
        Me.chkShowInactive.TabIndex = 32
        Me.chkShowInactive.Text = "Show inactive resource with bookings"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(345, 16)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Location"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkIncSecretary
        '
        Me.chkIncSecretary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkIncSecretary.Location = New System.Drawing.Point(8, 636)
        Me.chkIncSecretary.Name = "chkIncSecretary"
        Me.chkIncSecretary.Size = New System.Drawing.Size(144, 16)
        Me.chkIncSecretary.TabIndex = 29
        Me.chkIncSecretary.Text = "Inc. Secretary Service"
        '
        'txtSiteName
        '
        Me.txtSiteName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.Location = New System.Drawing.Point(0, 16)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.Size = New System.Drawing.Size(321, 20)
        Me.txtSiteName.TabIndex = 28
        Me.txtSiteName.Text = "txtSiteName"
        '
        'cdOnlineBookingView
        '
        Me.cdOnlineBookingView.AllowInplaceEdit = False
        Me.cdOnlineBookingView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cdOnlineBookingView.CurrentView = MindFusion.Scheduling.WinForms.CalendarView.WorkWeek
        Me.cdOnlineBookingView.Date = New Date(2006, 3, 3, 0, 0, 0, 0)
        Me.cdOnlineBookingView.DateTimeFormat = CType(resources.GetObject("cdOnlineBookingView.DateTimeFormat"), System.Globalization.DateTimeFormatInfo)
        Me.cdOnlineBookingView.EndDate = New Date(2006, 4, 2, 0, 0, 0, 0)
        Me.cdOnlineBookingView.GroupType = MindFusion.Scheduling.WinForms.GroupType.Resources
        Me.cdOnlineBookingView.ItemSettings.Style = CType(resources.GetObject("cdOnlineBookingView.ItemSettings.Style"), MindFusion.Scheduling.Style)
        Me.cdOnlineBookingView.ItemTooltipFormat = "%h" & Global.Microsoft.VisualBasic.ChrW(10) & "%d"
        Me.cdOnlineBookingView.Location = New System.Drawing.Point(0, 88)
        Me.cdOnlineBookingView.Name = "cdOnlineBookingView"
        Me.cdOnlineBookingView.Selection.SelectedElementsStyle = CType(resources.GetObject("cdOnlineBookingView.Selection.SelectedElementsStyle"), MindFusion.Scheduling.Style)
        Me.cdOnlineBookingView.ShowToolTips = True
        Me.cdOnlineBookingView.Size = New System.Drawing.Size(801, 544)
        Me.cdOnlineBookingView.TabIndex = 21
        Me.cdOnlineBookingView.TextRendering = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cdOnlineBookingView.Theme = MindFusion.Scheduling.WinForms.ThemeType.Yellow
        Me.cdOnlineBookingView.TimetableSettings.Style = CType(resources.GetObject("cdOnlineBookingView.TimetableSettings.Style"), MindFusion.Scheduling.Style)
        Me.cdOnlineBookingView.TimetableSettings.VisibleColumns = 2
        Me.cdOnlineBookingView.TimetableSettings.WorkTimeCellStyle = CType(resources.GetObject("cdOnlineBookingView.TimetableSettings.WorkTimeCellStyle"), MindFusion.Scheduling.Style)
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(721, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(80, 20)
        Me.btnRefresh.TabIndex = 27
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cboResourceType
        '
        Me.cboResourceType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboResourceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResourceType.Location = New System.Drawing.Point(545, 16)
        Me.cboResourceType.Name = "cboResourceType"
        Me.cboResourceType.Size = New System.Drawing.Size(176, 22)
        Me.cboResourceType.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(545, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 16)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Resource Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 409
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Location = New System.Drawing.Point(376, 632)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(425, 20)
        Me.StatusBar1.TabIndex = 24
        Me.StatusBar1.Text = "StatusBar1"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(345, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Booking Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpBookingDate
        '
        Me.dtpBookingDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpBookingDate.Location = New System.Drawing.Point(345, 16)
        Me.dtpBookingDate.Name = "dtpBookingDate"
        Me.dtpBookingDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpBookingDate.TabIndex = 22
        '
        'btnNewCasualUser
        '
        Me.btnNewCasualUser.BackColor = System.Drawing.Color.AliceBlue
        Me.btnNewCasualUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewCasualUser.Image = My.Resources.Add_icon
        Me.btnNewCasualUser.Location = New System.Drawing.Point(2, 38)
        Me.btnNewCasualUser.Name = "btnNewCasualUser"
        Me.btnNewCasualUser.Size = New System.Drawing.Size(52, 52)
        Me.btnNewCasualUser.TabIndex = 33
        Me.btnNewCasualUser.UseVisualStyleBackColor = False
        '
        'btnSearchCasualUser
        '
        Me.btnSearchCasualUser.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSearchCasualUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchCasualUser.Image = My.Resources.Search_icon
        Me.btnSearchCasualUser.Location = New System.Drawing.Point(54, 38)
        Me.btnSearchCasualUser.Name = "btnSearchCasualUser"
        Me.btnSearchCasualUser.Size = New System.Drawing.Size(52, 52)
        Me.btnSearchCasualUser.TabIndex = 34
        Me.btnSearchCasualUser.UseVisualStyleBackColor = False
        '
        'btnSearchSite
        '
        Me.btnSearchSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchSite.Image = CType(resources.GetObject("btnSearchSite.Image"), System.Drawing.Image)
        Me.btnSearchSite.Location = New System.Drawing.Point(321, 16)
        Me.btnSearchSite.Name = "btnSearchSite"
        Me.btnSearchSite.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchSite.TabIndex = 30
        '
        'frmSelectOnlineBookingView
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(801, 653)
        Me.Controls.Add(Me.btnSearchCasualUser)
        Me.Controls.Add(Me.btnNewCasualUser)
        Me.Controls.Add(Me.chkShowInactive)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSearchSite)
        Me.Controls.Add(Me.chkIncSecretary)
        Me.Controls.Add(Me.txtSiteName)
        Me.Controls.Add(Me.cdOnlineBookingView)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.cboResourceType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpBookingDate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectOnlineBookingView"
        Me.Text = "O.T.I.I.S -Online Booking View -"
        CType(Me.cdOnlineBookingView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkShowInactive As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSearchSite As System.Windows.Forms.Button
    Friend WithEvents chkIncSecretary As System.Windows.Forms.CheckBox
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents cdOnlineBookingView As MindFusion.Scheduling.WinForms.Calendar
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents cboResourceType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpBookingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnNewCasualUser As System.Windows.Forms.Button
    Friend WithEvents btnSearchCasualUser As System.Windows.Forms.Button
End Class
