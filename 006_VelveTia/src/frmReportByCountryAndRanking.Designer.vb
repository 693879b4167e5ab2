<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportByCountryAndRanking
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing AndAlso components IsNot Nothing Then
         components.Dispose()
      End If
      MyBase.Dispose(disposing)
   End Sub

   Private components As System.ComponentModel.IContainer

   Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
   Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents btnCancel As System.Windows.Forms.Button
   Friend WithEvents btnOK As System.Windows.Forms.Button
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents cboRanking As System.Windows.Forms.ComboBox
   Friend WithEvents cboCurrency As System.Windows.Forms.ComboBox
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents cboPeriodFrom As System.Windows.Forms.ComboBox
   Friend WithEvents cboPeriodTo As System.Windows.Forms.ComboBox
   Friend WithEvents Label4 As System.Windows.Forms.Label

   '
   ' NOTE: The following procedure is required by the Windows Form Designer
   ' It can be modified using the Windows Form Designer.
   ' Do not modify it using the code editor.
   '
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportByCountryAndRanking))
		Me.cboCountry = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.StatusBar1 = New System.Windows.Forms.StatusBar
		Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
		Me.Label1 = New System.Windows.Forms.Label
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnOK = New System.Windows.Forms.Button
		Me.cboRanking = New System.Windows.Forms.ComboBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.cboCurrency = New System.Windows.Forms.ComboBox
		Me.cboPeriodFrom = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.cboPeriodTo = New System.Windows.Forms.ComboBox
		Me.Label4 = New System.Windows.Forms.Label
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cboCountry
		'
		Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCountry.Location = New System.Drawing.Point(192, 16)
		Me.cboCountry.Name = "cboCountry"
		Me.cboCountry.Size = New System.Drawing.Size(144, 21)
		Me.cboCountry.TabIndex = 93
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(192, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(144, 16)
		Me.Label2.TabIndex = 92
		Me.Label2.Text = "Country"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(0, 73)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(552, 20)
		Me.StatusBar1.TabIndex = 91
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Text = "StatusBarPanel1"
		Me.StatusBarPanel1.Width = 536
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(456, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(96, 16)
		Me.Label1.TabIndex = 89
		Me.Label1.Text = "Currency"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnCancel
		'
		Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCancel.Location = New System.Drawing.Point(464, 44)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(88, 24)
		Me.btnCancel.TabIndex = 88
		Me.btnCancel.Text = "Cancel"
		'
		'btnOK
		'
		Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOK.Location = New System.Drawing.Point(368, 44)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(88, 24)
		Me.btnOK.TabIndex = 87
		Me.btnOK.Text = "OK"
		'
		'cboRanking
		'
		Me.cboRanking.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboRanking.Location = New System.Drawing.Point(336, 16)
		Me.cboRanking.Name = "cboRanking"
		Me.cboRanking.Size = New System.Drawing.Size(120, 21)
		Me.cboRanking.TabIndex = 86
		'
		'Label5
		'
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Location = New System.Drawing.Point(336, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(120, 16)
		Me.Label5.TabIndex = 85
		Me.Label5.Text = "Return Top X Clients"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cboCurrency
		'
		Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCurrency.Location = New System.Drawing.Point(456, 16)
		Me.cboCurrency.Name = "cboCurrency"
		Me.cboCurrency.Size = New System.Drawing.Size(96, 21)
		Me.cboCurrency.TabIndex = 94
		'
		'cboPeriodFrom
		'
		Me.cboPeriodFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboPeriodFrom.Location = New System.Drawing.Point(0, 16)
		Me.cboPeriodFrom.Name = "cboPeriodFrom"
		Me.cboPeriodFrom.Size = New System.Drawing.Size(96, 21)
		Me.cboPeriodFrom.TabIndex = 0
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(0, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(96, 16)
		Me.Label3.TabIndex = 95
		Me.Label3.Text = "From "
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cboPeriodTo
		'
		Me.cboPeriodTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboPeriodTo.Location = New System.Drawing.Point(96, 16)
		Me.cboPeriodTo.Name = "cboPeriodTo"
		Me.cboPeriodTo.Size = New System.Drawing.Size(96, 21)
		Me.cboPeriodTo.TabIndex = 96
		'
		'Label4
		'
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Location = New System.Drawing.Point(96, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(96, 16)
		Me.Label4.TabIndex = 97
		Me.Label4.Text = "To "
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'frmReportByCountryAndRanking
		'
		Me.AcceptButton = Me.btnOK
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnCancel
		Me.ClientSize = New System.Drawing.Size(552, 93)
		Me.Controls.Add(Me.cboPeriodTo)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.cboPeriodFrom)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.cboCurrency)
		Me.Controls.Add(Me.cboCountry)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.cboRanking)
		Me.Controls.Add(Me.Label5)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmReportByCountryAndRanking"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "O.T.I.I.S - Report by Country and ranking"
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
