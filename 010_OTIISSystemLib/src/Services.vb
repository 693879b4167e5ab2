''' <summary>The split rate of a site's service item (tblServiceItemSplitRate).</summary>
Partial Public Class ServiceItemSplitRate
    Inherits OTIISObject

    ''' <summary>
    ''' The public constructor accepts the typed row of OTIISDataSet, and the Friend one accepts any
    ''' DataRow from inside the library. Both hand the row to OTIISObject, so the properties read
    ''' the same columns whichever way the object was made.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblServiceItemSplitRateRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
        Set(ByVal Value As String)
            ' Only the ItemID column is exposed here, and it is writable, unlike keys such as
            ' Site.SiteID.
            [Set]("ItemID", Value)
        End Set
    End Property
End Class


''' <summary>The price offset of an item for a task-timer group (tblTaskTimerOffSet).</summary>
Partial Public Class TaskTimerOffSet
    Inherits OTIISObject

    ''' <summary>
    ''' Callers outside the library wrap a typed tblTaskTimerOffSetRow; the DataRow overload below
    ''' is for the library's own lookups.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblTaskTimerOffSetRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned as Decimal, with no rounding here; Site.CalculateDecimalVal is the place
    ''' that rounds to a currency's decimals.
    ''' </summary>
    Public Property OffSet() As Decimal
        Get
            Return [Get]("OffSet")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("OffSet", Value)
        End Set
    End Property
End Class


''' <summary>A standard code of task descriptions (tblStandardCode).</summary>
Partial Public Class StandardCode
    Inherits OTIISObject

    ''' <summary>
    ''' Only wraps the row; no columns are exposed through properties in this class.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblStandardCodeRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

End Class


''' <summary>A standard task description in a language (tblStandardDescription).</summary>
Partial Public Class StandardDescription
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblStandardDescriptionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Read-only: this is the column that ties a description to its StandardCode row.
    ''' </summary>
    Public ReadOnly Property StandardCode() As String
        Get
            Return GetStr("StandardCode")
        End Get
    End Property
End Class


''' <summary>A text of a site published on the web (tblSiteContent).</summary>
Partial Public Class SiteContent
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblSiteContentRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Unlike Site.SiteID, this SiteID is settable, so a content row can be moved to another site
    ''' through this property.
    ''' </summary>
    Public Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
        Set(ByVal Value As String)
            [Set]("SiteID", Value)
        End Set
    End Property

    Public Property SiteName() As String
        Get
            Return GetStr("SiteName")
        End Get
        Set(ByVal Value As String)
            [Set]("SiteName", Value)
        End Set
    End Property
End Class


''' <summary>A team member of a site (tblObretroTeam).</summary>
Partial Public Class ObretroTeam
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblObretroTeamRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AltFirstname() As String
        Get
            Return GetStr("AltFirstname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltFirstname", Value)
        End Set
    End Property

    ''' <summary>
    ''' The property is spelled AltLastName but reads and writes the column "AltLastname". A rename
    ''' has to follow the column's spelling, not the property's.
    ''' </summary>
    Public Property AltLastName() As String
        Get
            Return GetStr("AltLastname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltLastname", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property

    ''' <summary>
    ''' Kept as a string, like the extension numbers used by WorkSmart registration.
    ''' </summary>
    Public Property Extension() As String
        Get
            Return GetStr("Extension")
        End Get
        Set(ByVal Value As String)
            [Set]("Extension", Value)
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return GetStr("Firstname")
        End Get
        Set(ByVal Value As String)
            [Set]("Firstname", Value)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return GetStr("Lastname")
        End Get
        Set(ByVal Value As String)
            [Set]("Lastname", Value)
        End Set
    End Property

    ''' <summary>
    ''' Read and written as plain text, with no checks on the value here.
    ''' </summary>
    Public Property Username() As String
        Get
            Return GetStr("Username")
        End Get
        Set(ByVal Value As String)
            [Set]("Username", Value)
        End Set
    End Property
End Class
