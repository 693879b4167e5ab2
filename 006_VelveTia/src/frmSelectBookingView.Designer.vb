<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectBookingView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cdBookingView As MindFusion.Scheduling.WinForms.Calendar

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboResourceType As System.Windows.Forms.ComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents txtSiteName As System.Windows.Forms.TextBox
    Friend WithEvents dtpBookingDate As System.Windows.Forms.DateTimePicker
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents chkIncSecretary As System.Windows.Forms.CheckBox
    Friend WithEvents btnSearchSite As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkShowInactive As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectBookingView))
        Me.cdBookingView = New MindFusion.Scheduling.WinForms.Calendar
        Me.dtpBookingDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboResourceType = New System.Windows.Forms.ComboBox
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.txtSiteName = New System.Windows.Forms.TextBox
        Me.chkIncSecretary = New System.Windows.Forms.CheckBox
        Me.btnSearchSite = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkShowInactive = New System.Windows.Forms.CheckBox
        CType(Me.cdBookingView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cdBookingView
        '
        Me.cdBookingView.AllowInplaceEdit = False
        Me.cdBookingView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cdBookingView.CurrentView = MindFusion.Scheduling.WinForms.CalendarView.Timetable
        Me.cdBookingView.Date = New Date(2006, 3, 3, 0, 0, 0, 0)
        Me.cdBookingView.DateTimeFormat = CType(resources.GetObject("cdBookingView.DateTimeFormat"), System.Globalization.DateTimeFormatInfo)
        Me.cdBookingView.EndDate = New Date(2006, 4, 2, 0, 0, 0, 0)
        Me.cdBookingView.GroupType = MindFusion.Scheduling.WinForms.GroupType.GroupByResources
        Me.cdBookingView.ItemSettings.Style = CType(resources.GetObject("cdBookingView.ItemSettings.Style"), MindFusion.Scheduling.Style)
        Me.cdBookingView.ItemTooltipFormat = "%h" & Global.Microsoft.VisualBasic.ChrW(10) & "%d"
        Me.cdBookingView.Location = New System.Drawing.Point(0, 40)
        Me.cdBookingView.Name = "cdBookingView"
        Me.cdBookingView.ShowToolTips = True
        Me.cdBookingView.Size = New System.Drawing.Size(672, 592)
        Me.cdBookingView.TabIndex = 7
        Me.cdBookingView.Theme = MindFusion.Scheduling.WinForms.ThemeType.Classic
        Me.cdBookingView.TimetableSettings.Style = CType(resources.GetObject("cdBookingView.TimetableSettings.Style"), MindFusion.Scheduling.Style)
        Me.cdBookingView.TimetableSettings.VisibleColumns = 2
        Me.cdBookingView.TimetableSettings.WorkTimeCellStyle = CType(resources.GetObject("cdBookingView.TimetableSettings.WorkTimeCellStyle"), MindFusion.Scheduling.Style)
        '
        'dtpBookingDate
        '
        Me.dtpBookingDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpBookingDate.Location = New System.Drawing.Point(216, 16)
        Me.dtpBookingDate.Name = "dtpBookingDate"
        Me.dtpBookingDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpBookingDate.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(216, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Booking Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.StatusBar1.Size = New System.Drawing.Size(296, 20)
        Me.StatusBar1.TabIndex = 10
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 280
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(416, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Resource Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboResourceType
        '
        Me.cboResourceType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboResourceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboResourceType.Location = New System.Drawing.Point(416, 16)
        Me.cboResourceType.Name = "cboResourceType"
        Me.cboResourceType.Size = New System.Drawing.Size(176, 22)
        Me.cboResourceType.TabIndex = 12
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(592, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(80, 20)
        Me.btnRefresh.TabIndex = 13
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtSiteName
        '
        Me.txtSiteName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSiteName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSiteName.Location = New System.Drawing.Point(0, 16)
        Me.txtSiteName.Name = "txtSiteName"
        Me.txtSiteName.Size = New System.Drawing.Size(192, 20)
        Me.txtSiteName.TabIndex = 16
        Me.txtSiteName.Text = "txtSiteName"
        '
        'chkIncSecretary
        '
        Me.chkIncSecretary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkIncSecretary.Location = New System.Drawing.Point(8, 636)
        Me.chkIncSecretary.Name = "chkIncSecretary"
        Me.chkIncSecretary.Size = New System.Drawing.Size(144, 16)
        Me.chkIncSecretary.TabIndex = 17
        Me.chkIncSecretary.Text = "Inc. Secretary Service"
        '
        'btnSearchSite
        '
        Me.btnSearchSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchSite.Image = CType(resources.GetObject("btnSearchSite.Image"), System.Drawing.Image)
        Me.btnSearchSite.Location = New System.Drawing.Point(192, 16)
        Me.btnSearchSite.Name = "btnSearchSite"
        Me.btnSearchSite.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchSite.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Location"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkShowInactive
        '
        Me.chkShowInactive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkShowInactive.Location = New System.Drawing.Point(156, 636)
        Me.chkShowInactive.Name = "chkShowInactive"
        Me.chkShowInactive.Size = New System.Drawing.Size(212, 16)
        Me.chkShowInactive.TabIndex = 20
        Me.chkShowInactive.Text = "Show inactive resource with bookings"
        '
        'frmSelectBookingView
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(672, 653)
        Me.Controls.Add(Me.chkShowInactive)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSearchSite)
        Me.Controls.Add(Me.chkIncSecretary)
        Me.Controls.Add(Me.txtSiteName)
        Me.Controls.Add(Me.cdBookingView)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.cboResourceType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpBookingDate)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectBookingView"
        Me.Text = "O.T.I.I.S - Booking View -"
        CType(Me.cdBookingView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
