Option Strict Off
Option Explicit On

Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSite As tblSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltAddressLine3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltAddressLine3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine3' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltAddressLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCode' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyID() As String
            Get
                Return CType(Me(Me.tabletblSite.CompanyIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSite.CompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HottdeskCode() As String
            Get
                Return CType(Me(Me.tabletblSite.HottdeskCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblSite.HottdeskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxOnTotal() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.TaxOnTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.TaxOnTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltAccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltAccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAccountName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltAccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BranchName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.BranchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BranchName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.BranchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBranchName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltBranchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltBranchName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltBranchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BranchNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.BranchNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BranchNumber' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.BranchNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AccountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountType' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AccountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltAccountType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltAccountTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAccountType' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltAccountTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSBNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.BSBNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BSBNumber' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.BSBNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AccountNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountNo' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AccountNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SwiftCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.SwiftCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SwiftCode' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.SwiftCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ObretroSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.ObretroSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroSpace' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.ObretroSpaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommonSpace() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.CommonSpaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommonSpace' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.CommonSpaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltBankName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltBankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltBankName' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltBankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.CallBillingColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InternetBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountSummary() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.AccountSummaryColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.AccountSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CallBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.CallBillingLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InternetBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HottdeskVersion() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.HottdeskVersionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.HottdeskVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MerchantID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.MerchantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MerchantID' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.MerchantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TerminalID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.TerminalIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalID' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.TerminalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceNote() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.InvoiceNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNote' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.InvoiceNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltInvoiceNote() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltInvoiceNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltInvoiceNote' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltInvoiceNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportType() As Integer
            Get
                Return CType(Me(Me.tabletblSite.ReportTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSite.ReportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltSiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltSiteNameNull()
            Me(Me.tabletblSite.AltSiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSite.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltDescriptionNull()
            Me(Me.tabletblSite.AltDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tabletblSite.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tabletblSite.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebPageNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.WebPageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebPageNull()
            Me(Me.tabletblSite.WebPageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletblSite.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tabletblSite.AddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressLine2Null()
            Me(Me.tabletblSite.AddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressLine3Null() As Boolean
            Return Me.IsNull(Me.tabletblSite.AddressLine3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressLine3Null()
            Me(Me.tabletblSite.AddressLine3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltAddressLine1Null()
            Me(Me.tabletblSite.AltAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltAddressLine2Null()
            Me(Me.tabletblSite.AltAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltAddressLine3Null() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltAddressLine3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltAddressLine3Null()
            Me(Me.tabletblSite.AltAddressLine3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.PostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCodeNull()
            Me(Me.tabletblSite.PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tabletblSite.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AccountNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNameNull()
            Me(Me.tabletblSite.AccountNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltAccountNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltAccountNameNull()
            Me(Me.tabletblSite.AltAccountNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.BranchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNameNull()
            Me(Me.tabletblSite.BranchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBranchNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltBranchNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBranchNameNull()
            Me(Me.tabletblSite.AltBranchNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.BranchNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNumberNull()
            Me(Me.tabletblSite.BranchNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AccountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountTypeNull()
            Me(Me.tabletblSite.AccountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltAccountTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltAccountTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltAccountTypeNull()
            Me(Me.tabletblSite.AltAccountTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSBNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.BSBNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSBNumberNull()
            Me(Me.tabletblSite.BSBNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountNoNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AccountNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountNoNull()
            Me(Me.tabletblSite.AccountNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSwiftCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.SwiftCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSwiftCodeNull()
            Me(Me.tabletblSite.SwiftCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObretroSpaceNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.ObretroSpaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObretroSpaceNull()
            Me(Me.tabletblSite.ObretroSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommonSpaceNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.CommonSpaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommonSpaceNull()
            Me(Me.tabletblSite.CommonSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.BankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBankNameNull()
            Me(Me.tabletblSite.BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltBankNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltBankNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltBankNameNull()
            Me(Me.tabletblSite.AltBankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMerchantIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.MerchantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMerchantIDNull()
            Me(Me.tabletblSite.MerchantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerminalIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.TerminalIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerminalIDNull()
            Me(Me.tabletblSite.TerminalIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceNoteNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.InvoiceNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceNoteNull()
            Me(Me.tabletblSite.InvoiceNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltInvoiceNoteNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltInvoiceNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltInvoiceNoteNull()
            Me(Me.tabletblSite.AltInvoiceNoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
