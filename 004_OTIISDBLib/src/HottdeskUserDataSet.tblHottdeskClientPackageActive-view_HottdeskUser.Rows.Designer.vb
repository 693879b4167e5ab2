Option Strict Off
Option Explicit On

Partial Public Class HottdeskUserDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHottdeskClientPackageActiveRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblHottdeskClientPackageActive.SiteIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetSiteIDNull()
            Me(Me.tabletblHottdeskClientPackageActive.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblHottdeskClientPackageActive.EndDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetEndDateNull()
            Me(Me.tabletblHottdeskClientPackageActive.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblObretroCredentialRow
        Inherits Global.System.Data.DataRow

        Private tabletblObretroCredential As tblObretroCredentialDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblObretroCredential = CType(Me.Table, tblObretroCredentialDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Username() As String
            Get
                Return CType(Me(Me.tabletblObretroCredential.UsernameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblObretroCredential.UsernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property OTIISUsername() As String
            Get
                Return CType(Me(Me.tabletblObretroCredential.OTIISUsernameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblObretroCredential.OTIISUsernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblObretroCredential.DateCreatedColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblObretroCredential.DateCreatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Createdby() As String
            Get
                Return CType(Me(Me.tabletblObretroCredential.CreatedbyColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblObretroCredential.CreatedbyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property LastUpdated() As Date
            Get
                Return CType(Me(Me.tabletblObretroCredential.LastUpdatedColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblObretroCredential.LastUpdatedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Updatedby() As String
            Get
                Return CType(Me(Me.tabletblObretroCredential.UpdatedbyColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblObretroCredential.UpdatedbyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property tblPersonalCredentialRow() As tblPersonalCredentialRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPersonalCredential-tblObretroCredential")), tblPersonalCredentialRow)
            End Get
            Set(ByVal value As tblPersonalCredentialRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPersonalCredential-tblObretroCredential"))
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class view_HottdeskUserRow
        Inherits Global.System.Data.DataRow

        Private tableview_HottdeskUser As view_HottdeskUserDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_HottdeskUser = CType(Me.Table, view_HottdeskUserDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property username() As String
            Get
                Return CType(Me(Me.tableview_HottdeskUser.usernameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.usernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ClientID() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ClientIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ClientIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ContactNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ContactNoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNo' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableview_HottdeskUser.ContactNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ContactPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ContactPhoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ContactPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ContactMobile() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ContactMobileColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMobile' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ContactMobileColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ContactEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ContactEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ContactEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ObretroEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ObretroEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObretroEmail' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ObretroEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ClientType() As Integer
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ClientTypeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientType' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableview_HottdeskUser.ClientTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property ClientTypeDesc() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.ClientTypeDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientTypeDesc' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.ClientTypeDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.CompanyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.CompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property LoyaltyCredit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.LoyaltyCreditColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyCredit' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableview_HottdeskUser.LoyaltyCreditColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property LanguageCode() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.LanguageCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LanguageCode' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.LanguageCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Firstname() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.FirstnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firstname' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.FirstnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Lastname() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.LastnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lastname' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.LastnameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property NameDescending() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.NameDescendingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameDescending' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableview_HottdeskUser.NameDescendingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Title() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.TitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.TitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property GroupID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.GroupIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupID' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableview_HottdeskUser.GroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property OTIISUsername() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.OTIISUsernameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTIISUsername' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.OTIISUsernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property DefaultSite() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.DefaultSiteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSite' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.DefaultSiteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Address() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.FaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property PositionTitle() As String
            Get
                Try
                    Return CType(Me(Me.tableview_HottdeskUser.PositionTitleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionTitle' in table 'view_HottdeskUser' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableview_HottdeskUser.PositionTitleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Property tblPersonalCredentialRow() As tblPersonalCredentialRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPersonalCredential-view_HottdeskUser")), tblPersonalCredentialRow)
            End Get
            Set(ByVal value As tblPersonalCredentialRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPersonalCredential-view_HottdeskUser"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ClientIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetClientIDNull()
            Me(Me.tableview_HottdeskUser.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ContactNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetContactNoNull()
            Me(Me.tableview_HottdeskUser.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ContactPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetContactPhoneNull()
            Me(Me.tableview_HottdeskUser.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsContactMobileNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ContactMobileColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetContactMobileNull()
            Me(Me.tableview_HottdeskUser.ContactMobileColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ContactEmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetContactEmailNull()
            Me(Me.tableview_HottdeskUser.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsObretroEmailNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ObretroEmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetObretroEmailNull()
            Me(Me.tableview_HottdeskUser.ObretroEmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsClientTypeNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ClientTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetClientTypeNull()
            Me(Me.tableview_HottdeskUser.ClientTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsClientTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.ClientTypeDescColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetClientTypeDescNull()
            Me(Me.tableview_HottdeskUser.ClientTypeDescColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.CompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Sub SetCompanyNameNull()
            Me(Me.tableview_HottdeskUser.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
         Public Function IsLoyaltyCreditNull() As Boolean
            Return Me.IsNull(Me.tableview_HottdeskUser.LoyaltyCreditColumn)
        End Function

    End Class

End Class
