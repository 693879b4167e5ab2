' FreeTrialDraftDataSet: the typed DataSet that FreeTrialDraftDataSetTableAdapters.tblExtensionFreeTrialDraftTableAdapter
' fills and updates, in the generated style, with the table and the columns that the adapter's SQL names.
Partial Public Class FreeTrialDraftDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds a DataSet with one table of nineteen string columns, where Username is required, at
    ''' most 50 characters long and the primary key. Both the set and the table construct themselves
    ''' by running InitClass between BeginInit and EndInit, and the set keeps its table in a field
    ''' that the typed property returns. Clone looks the table up by name in the copy, so the copy's
    ''' property returns the copy's own table rather than this one's.
    ''' </summary>
    Private tabletblExtensionFreeTrialDraft As tblExtensionFreeTrialDraftDataTable

    Public Sub New()
        MyBase.New
        ' The table is created and added inside InitClass, so the property returns a table as soon
        ' as construction ends.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblExtensionFreeTrialDraft() As tblExtensionFreeTrialDraftDataTable
        Get
            Return Me.tabletblExtensionFreeTrialDraft
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FreeTrialDraftDataSet = CType(MyBase.Clone,FreeTrialDraftDataSet)
        ' The lookup relies on the name InitClass gives the table; if the two names differ, the
        ' indexer finds nothing and the field becomes Nothing.
        cln.tabletblExtensionFreeTrialDraft = CType(cln.Tables("tblExtensionFreeTrialDraft"),tblExtensionFreeTrialDraftDataTable)
        Return cln
    End Function

    Private Sub InitClass()
        Me.DataSetName = "FreeTrialDraftDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/FreeTrialDraftDataSet.xsd"
        ' With constraints enforced, adding a row whose Username is null or already present throws
        ' at once.
        Me.EnforceConstraints = true
        Me.tabletblExtensionFreeTrialDraft = New tblExtensionFreeTrialDraftDataTable()
        ' Adding the table to Tables makes it part of the set and lets Clone find it by name.
        MyBase.Tables.Add(Me.tabletblExtensionFreeTrialDraft)
    End Sub

    Partial Public Class tblExtensionFreeTrialDraftDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Public Sub New()
            MyBase.New
            Me.TableName = "tblExtensionFreeTrialDraft"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' For Each over the table walks its Rows and yields each row as a DataRow.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base Clone and Copy build the new table through this, so copies keep this class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblExtensionFreeTrialDraftDataTable()
        End Function

        Private Sub InitClass()
            ' Columns are added in this order, which fixes their ordinal positions.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Salutation", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("AddressLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Dial1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Organization", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("KanaCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ScratchPad", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CallInstruction", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("CallDivert", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The True argument makes this unique constraint the table's primary key, so Rows.Find
            ' can locate a row by Username.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {MyBase.Columns("Username")}, true))
            MyBase.Columns("Username").AllowDBNull = false
            ' The other eighteen columns accept DBNull and have no length limit.
            MyBase.Columns("Username").MaxLength = 50
        End Sub
    End Class

End Class
