Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblItemPriceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblItemPrice As tblItemPriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargeUnit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblItemPrice.ChargeUnitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChargeUnit' in table 'tblItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblItemPrice.ChargeUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LoyaltyCreditRate() As Decimal
            Get
                Return CType(Me(Me.tabletblItemPrice.LoyaltyCreditRateColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblItemPrice.LoyaltyCreditRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceTaxCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblItemPrice.ServiceTaxCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceTaxCode' in table 'tblItemPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblItemPrice.ServiceTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblItemPrice.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tabletblItemPrice.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWithHoldingTaxNull() As Boolean
            Return Me.IsNull(Me.tabletblItemPrice.WithHoldingTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWithHoldingTaxNull()
            Me(Me.tabletblItemPrice.WithHoldingTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChargeUnitNull() As Boolean
            Return Me.IsNull(Me.tabletblItemPrice.ChargeUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChargeUnitNull()
            Me(Me.tabletblItemPrice.ChargeUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsServiceTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblItemPrice.ServiceTaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetServiceTaxCodeNull()
            Me(Me.tabletblItemPrice.ServiceTaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocation As tblLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocation = CType(Me.Table,tblLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblLocation.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocation.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProxyURL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.ProxyURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProxyURL' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.ProxyURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AltDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.AltDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltDescription' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.AltDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblLocation.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProxyURLNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.ProxyURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProxyURLNull()
            Me(Me.tabletblLocation.ProxyURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAltDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.AltDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAltDescriptionNull()
            Me(Me.tabletblLocation.AltDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblInvoiceLinePreviewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblInvoiceLinePreview As tblInvoiceLinePreviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoiceLinePreview = CType(Me.Table,tblInvoiceLinePreviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceNo() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.InvoiceNoColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.InvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceLineNo() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.InvoiceLineNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.InvoiceLineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.ActivityIDColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ActivityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActivityCode() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.ActivityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ActivityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.InvoiceIDColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceCode() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.InvoiceCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.InvoiceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.TransDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodCode() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.PeriodCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.PeriodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitQty() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.UnitQtyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.UnitQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitCharge() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.UnitChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.UnitChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.BillingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.BillingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithheldTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.WithheldTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithheldTax' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.WithheldTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithHeldTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.WithHeldTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithHeldTaxRate' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.WithHeldTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.SubClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubClientCode' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.SubClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.SubClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubClientName' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.SubClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TravellingSiteID() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.TravellingSiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TravellingSiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomeCurrency() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.HomeCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.HomeCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvCurrency() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvUnitCharge() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvUnitChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvUnitChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvBillingAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvBillingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvBillingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvTax() As Decimal
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.trvTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.trvTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trvTaxRate' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.trvTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExchangeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.ExchangeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.ExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.CreatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.CreatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateEntered() As Date
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.DateEnteredColumn),Date)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.DateEnteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.UpdatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.UpdatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblInvoiceLinePreview.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransactionNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceLinePreview.TransactionNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionNo' in table 'tblInvoiceLinePreview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceLinePreview.TransactionNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
