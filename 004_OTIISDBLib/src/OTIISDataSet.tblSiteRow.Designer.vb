Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSiteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSite As tblSiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltDescription' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WebPage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.WebPageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebPage' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.WebPageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblSite.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblSite.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteType() As Integer
            Get
                Return CType(Me(Me.tabletblSite.SiteTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSite.SiteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine1() As String
            Get
                Return CType(Me(Me.tabletblSite.AddressLine1Column),String)
            End Get
            Set
                Me(Me.tabletblSite.AddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressLine2' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressLine3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AddressLine3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressLine3' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AddressLine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine1' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSite.AltAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltAddressLine2' in table 'tblSite' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSite.AltAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyID() As String
            Get
                Return CType(Me(Me.tabletblSite.CompanyIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSite.CompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HottdeskCode() As String
            Get
                Return CType(Me(Me.tabletblSite.HottdeskCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblSite.HottdeskCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxOnTotal() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.TaxOnTotalColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.TaxOnTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CallBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.CallBillingColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InternetBilling() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountSummary() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.AccountSummaryColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.AccountSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CallBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.CallBillingLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.CallBillingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InternetBillingLimit() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.InternetBillingLimitColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.InternetBillingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HottdeskVersion() As Decimal
            Get
                Return CType(Me(Me.tabletblSite.HottdeskVersionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSite.HottdeskVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportType() As Integer
            Get
                Return CType(Me(Me.tabletblSite.ReportTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSite.ReportTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkstationPackagesEnabled() As Boolean
            Get
                Return CType(Me(Me.tabletblSite.WorkstationPackagesEnabledColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblSite.WorkstationPackagesEnabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltSiteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.AltSiteNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltSiteNameNull()
            Me(Me.tabletblSite.AltSiteNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSite.DescriptionColumn)
        End Function
        
    End Class
    
End Class
