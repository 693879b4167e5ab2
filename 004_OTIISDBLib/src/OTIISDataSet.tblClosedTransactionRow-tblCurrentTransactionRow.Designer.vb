Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClosedTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClosedTransaction As tblClosedTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCourierWeightNull() As Boolean
            Return Me.IsNull(Me.tabletblClosedTransaction.CourierWeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCourierWeightNull()
            Me(Me.tabletblClosedTransaction.CourierWeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBookingNoNull() As Boolean
            Return Me.IsNull(Me.tabletblClosedTransaction.BookingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBookingNoNull()
            Me(Me.tabletblClosedTransaction.BookingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSurchargeNull() As Boolean
            Return Me.IsNull(Me.tabletblClosedTransaction.SurchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSurchargeNull()
            Me(Me.tabletblClosedTransaction.SurchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstrvServiceTaxNull() As Boolean
            Return Me.IsNull(Me.tabletblClosedTransaction.trvServiceTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettrvServiceTaxNull()
            Me(Me.tabletblClosedTransaction.trvServiceTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstrvServiceTaxRateNull() As Boolean
            Return Me.IsNull(Me.tabletblClosedTransaction.trvServiceTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettrvServiceTaxRateNull()
            Me(Me.tabletblClosedTransaction.trvServiceTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblCurrentTransactionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCurrentTransaction As tblCurrentTransactionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCurrentTransaction = CType(Me.Table,tblCurrentTransactionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActivityID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ActivityIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ActivityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActivityCode() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ActivityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ActivityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.InvoiceIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.InvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceGroup() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.InvoiceGroupColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.InvoiceGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ClientIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ClientCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TransDate() As Date
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.TransDateColumn),Date)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As Integer
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.StatusColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitQty() As Integer
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.UnitQtyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.UnitQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitCharge() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.UnitChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.UnitChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.BillingAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingAmount' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.BillingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WithheldTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.WithheldTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WithheldTax' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.WithheldTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.CreatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CreatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateEntered() As Date
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.DateEnteredColumn),Date)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.DateEnteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.UpdatedbyColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.UpdatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.LastUpdatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.LastUpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Closedby() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.ClosedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Closedby' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ClosedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClosedTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.ClosedTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedTime' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ClosedTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.CompanyIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemCode() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.ItemCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.SubClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubClientCode' in table 'tblCurrentTransaction' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.SubClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.SubClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubClientName' in table 'tblCurrentTransaction' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.SubClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaskRecordID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.TaskRecordIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskRecordID' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.TaskRecordIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TravellingSiteID() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.TravellingSiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.TravellingSiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomeCurrency() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.HomeCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.HomeCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvCurrency() As String
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvUnitCharge() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvUnitChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvUnitChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvTax() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.trvTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trvTaxRate' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trvBillingAmount() As Decimal
            Get
                Return CType(Me(Me.tabletblCurrentTransaction.trvBillingAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.trvBillingAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExchangeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.ExchangeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.CostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarkUp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.MarkUpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarkUp' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.MarkUpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReferenceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.ReferenceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNo' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.ReferenceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourierCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.CourierCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourierCode' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CourierCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourierZone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.CourierZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourierZone' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CourierZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourierWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.CourierWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CourierWeight' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.CourierWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BookingNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblCurrentTransaction.BookingNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingNo' in table 'tblCurrentTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCurrentTransaction.BookingNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
