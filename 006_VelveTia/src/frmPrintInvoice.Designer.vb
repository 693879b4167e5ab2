Partial Public Class frmPrintInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents cboPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgInvoice As System.Windows.Forms.DataGrid
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboReport As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnPrintAll As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents pbPrint As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents chkDownload As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseDefaultPrinter As System.Windows.Forms.CheckBox
    Friend WithEvents btnDownloadAll As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents chkPause As System.Windows.Forms.CheckBox
    Friend WithEvents cboSecond As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintInvoice))
        Me.cboPeriod = New System.Windows.Forms.ComboBox
        Me.dgInvoice = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.btnDownloadAll = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnPrintAll = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboReport = New System.Windows.Forms.ComboBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.pbPrint = New System.Windows.Forms.ProgressBar
        Me.chkDownload = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnDownload = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkPause = New System.Windows.Forms.CheckBox
        Me.cboSecond = New System.Windows.Forms.ComboBox
        Me.btnOpen = New System.Windows.Forms.Button
        Me.chkUseDefaultPrinter = New System.Windows.Forms.CheckBox
        CType(Me.dgInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboPeriod
        '
        Me.cboPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriod.ItemHeight = 14
        Me.cboPeriod.Location = New System.Drawing.Point(0, 16)
        Me.cboPeriod.Name = "cboPeriod"
        Me.cboPeriod.Size = New System.Drawing.Size(96, 22)
        Me.cboPeriod.TabIndex = 1
        '
        'dgInvoice
        '
        Me.dgInvoice.AllowNavigation = False
        Me.dgInvoice.DataMember = ""
        Me.dgInvoice.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgInvoice.Location = New System.Drawing.Point(0, 40)
        Me.dgInvoice.Name = "dgInvoice"
        Me.dgInvoice.ReadOnly = True
        Me.dgInvoice.Size = New System.Drawing.Size(424, 272)
        Me.dgInvoice.TabIndex = 47
        Me.dgInvoice.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.dgInvoice.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgInvoice
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "InvoiceRptJob_v"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Invoice No"
        Me.DataGridTextBoxColumn1.MappingName = "InvoiceNo"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 360
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Period"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 457)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(424, 20)
        Me.StatusBar1.TabIndex = 53
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 408
        '
        'btnDownloadAll
        '
        Me.btnDownloadAll.Location = New System.Drawing.Point(328, 16)
        Me.btnDownloadAll.Name = "btnDownloadAll"
        Me.btnDownloadAll.Size = New System.Drawing.Size(88, 24)
        Me.btnDownloadAll.TabIndex = 6
        Me.btnDownloadAll.Text = "Download All"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(232, 32)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(88, 24)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print"
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Location = New System.Drawing.Point(328, 32)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(88, 24)
        Me.btnPrintAll.TabIndex = 10
        Me.btnPrintAll.Text = "Print All"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(96, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Language"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Location = New System.Drawing.Point(96, 16)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(104, 22)
        Me.cboLanguage.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(200, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(224, 16)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Template"
        '
        'cboReport
        '
        Me.cboReport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReport.DropDownWidth = 300
        Me.cboReport.Location = New System.Drawing.Point(200, 16)
        Me.cboReport.Name = "cboReport"
        Me.cboReport.Size = New System.Drawing.Size(224, 22)
        Me.cboReport.TabIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(328, 432)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close"
        '
        'pbPrint
        '
        Me.pbPrint.Location = New System.Drawing.Point(8, 20)
        Me.pbPrint.Name = "pbPrint"
        Me.pbPrint.Size = New System.Drawing.Size(216, 16)
        Me.pbPrint.Step = 1
        Me.pbPrint.TabIndex = 63
        '
        'chkDownload
        '
        Me.chkDownload.Location = New System.Drawing.Point(8, 40)
        Me.chkDownload.Name = "chkDownload"
        Me.chkDownload.Size = New System.Drawing.Size(216, 16)
        Me.chkDownload.TabIndex = 8
        Me.chkDownload.Text = "Download latest invoices before print"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDownload)
        Me.GroupBox1.Controls.Add(Me.pbPrint)
        Me.GroupBox1.Controls.Add(Me.btnDownloadAll)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 312)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 48)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Download Available Invoice files"
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(232, 16)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(88, 24)
        Me.btnDownload.TabIndex = 5
        Me.btnDownload.Text = "Download"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPause)
        Me.GroupBox2.Controls.Add(Me.btnPrintAll)
        Me.GroupBox2.Controls.Add(Me.btnPrint)
        Me.GroupBox2.Controls.Add(Me.chkDownload)
        Me.GroupBox2.Controls.Add(Me.cboSecond)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 360)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 64)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Print Invoices"
        '
        'chkPause
        '
        Me.chkPause.Location = New System.Drawing.Point(8, 16)
        Me.chkPause.Name = "chkPause"
        Me.chkPause.Size = New System.Drawing.Size(144, 16)
        Me.chkPause.TabIndex = 65
        Me.chkPause.Text = "Pause between prining"
        '
        'cboSecond
        '
        Me.cboSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSecond.Location = New System.Drawing.Point(152, 16)
        Me.cboSecond.Name = "cboSecond"
        Me.cboSecond.Size = New System.Drawing.Size(48, 22)
        Me.cboSecond.TabIndex = 61
        '
        'btnOpen
        '
        Me.btnOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpen.Location = New System.Drawing.Point(232, 432)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(88, 24)
        Me.btnOpen.TabIndex = 12
        Me.btnOpen.Text = "Open Invoice"
        '
        'chkUseDefaultPrinter
        '
        Me.chkUseDefaultPrinter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkUseDefaultPrinter.Checked = True
        Me.chkUseDefaultPrinter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseDefaultPrinter.Location = New System.Drawing.Point(8, 432)
        Me.chkUseDefaultPrinter.Name = "chkUseDefaultPrinter"
        Me.chkUseDefaultPrinter.Size = New System.Drawing.Size(120, 16)
        Me.chkUseDefaultPrinter.TabIndex = 11
        Me.chkUseDefaultPrinter.Text = "Use Default Printer"
        '
        'frmPrintInvoice
        '
        Me.AcceptButton = Me.btnPrint
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(424, 477)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboReport)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.cboPeriod)
        Me.Controls.Add(Me.dgInvoice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.chkUseDefaultPrinter)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintInvoice"
        Me.Text = "O.T.I.I.S -Print Invoice-"
        CType(Me.dgInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
