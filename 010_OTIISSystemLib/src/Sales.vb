''' <summary>A follow-up item of an enquiry (tblFollowUpItem).</summary>
Partial Public Class FollowUpItem
    Inherits OTIISObject

    ''' <summary>
    ''' This overload takes the typed tblFollowUpItem row. That row type derives from DataRow, so a
    ''' caller holding a typed row binds here rather than to the Friend overload. Both overloads
    ''' pass the same row object unchanged to the base constructor.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblFollowUpItemRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' This overload is Friend, so only code in this assembly can wrap an untyped DataRow. Nothing
    ''' here checks that the row carries the columns the properties below name. The row must
    ''' therefore come from tblFollowUpItem or from a table with the same column names.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Each accessor finds its column by the string literal, never by the property name, so
    ''' renaming a column means editing both literals. Date is a value type, so a caller who assigns
    ''' Nothing passes Date.MinValue (1 January 0001) to the setter rather than an absent value.
    ''' </summary>
    Public Property ActionDate() As Date
        Get
            Return [Get]("ActionDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("ActionDate", Value)
        End Set
    End Property

    ''' <summary>
    ''' In this file every String property reads through GetStr. Every Date, Boolean, Integer and
    ''' Decimal property reads through [Get]. A new text column should use the GetStr form like its
    ''' neighbours.
    ''' </summary>
    Public Property ActionItem() As String
        Get
            Return GetStr("ActionItem")
        End Get
        Set(ByVal Value As String)
            [Set]("ActionItem", Value)
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing to a Boolean passes False. Through this property, an unset flag and a
    ''' not-completed item therefore look the same.
    ''' </summary>
    Public Property Completed() As Boolean
        Get
            Return [Get]("Completed")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Completed", Value)
        End Set
    End Property

    ''' <summary>
    ''' This flag is stored apart from Completed. Nothing in this class keeps the two consistent, so
    ''' callers set each one themselves.
    ''' </summary>
    Public Property IsActionItem() As Boolean
        Get
            Return [Get]("IsActionItem")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsActionItem", Value)
        End Set
    End Property
End Class


''' <summary>An enquiry of a prospective client (tblEnquiryBook).</summary>
Partial Public Class EnquiryBook
    Inherits OTIISObject

    ''' <summary>
    ''' Same pair of constructors as FollowUpItem. The typed tblEnquiryBookRow overload is public,
    ''' and the untyped DataRow overload is limited to this assembly.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblEnquiryBookRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Ad() As String
        Get
            Return GetStr("Ad")
        End Get
        Set(ByVal Value As String)
            [Set]("Ad", Value)
        End Set
    End Property

    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property Agent() As String
        Get
            Return GetStr("Agent")
        End Get
        Set(ByVal Value As String)
            [Set]("Agent", Value)
        End Set
    End Property

    ''' <summary>
    ''' The Alt* properties each map to their own column, apart from the primary name, company and
    ''' address columns. Writing an Alt value never changes its primary counterpart, or the reverse.
    ''' </summary>
    Public Property AltAddressLine1() As String
        Get
            Return GetStr("AltAddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine1", Value)
        End Set
    End Property

    Public Property AltAddressLine2() As String
        Get
            Return GetStr("AltAddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine2", Value)
        End Set
    End Property

    Public Property AltAddressLine3() As String
        Get
            Return GetStr("AltAddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine3", Value)
        End Set
    End Property

    Public Property AltCompanyName() As String
        Get
            Return GetStr("AltCompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltCompanyName", Value)
        End Set
    End Property

    Public Property AltFirstname() As String
        Get
            Return GetStr("AltFirstname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltFirstname", Value)
        End Set
    End Property

    Public Property AltGuarantorAddress() As String
        Get
            Return GetStr("AltGuarantorAddress")
        End Get
        Set(ByVal Value As String)
            [Set]("AltGuarantorAddress", Value)
        End Set
    End Property

    Public Property AltGuarantorName() As String
        Get
            Return GetStr("AltGuarantorName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltGuarantorName", Value)
        End Set
    End Property

    Public Property AltLastname() As String
        Get
            Return GetStr("AltLastname")
        End Get
        Set(ByVal Value As String)
            [Set]("AltLastname", Value)
        End Set
    End Property

    ''' <summary>
    ''' A caller who assigns Nothing stores Date.MinValue. If code needs to tell "no approximate
    ''' start" apart from a real date, it must test for that value itself.
    ''' </summary>
    Public Property ApproxStartDate() As Date
        Get
            Return [Get]("ApproxStartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("ApproxStartDate", Value)
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("CompanyName", Value)
        End Set
    End Property

    Public Property Description1() As String
        Get
            Return GetStr("Description1")
        End Get
        Set(ByVal Value As String)
            [Set]("Description1", Value)
        End Set
    End Property

    Public Property Description2() As String
        Get
            Return GetStr("Description2")
        End Get
        Set(ByVal Value As String)
            [Set]("Description2", Value)
        End Set
    End Property

    Public Property DriverLicenceNo() As String
        Get
            Return GetStr("DriverLicenceNo")
        End Get
        Set(ByVal Value As String)
            [Set]("DriverLicenceNo", Value)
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
    ''' EnquiryDate is an ordinary writable column. No setter in this class fills it in on the
    ''' caller's behalf.
    ''' </summary>
    Public Property EnquiryDate() As Date
        Get
            Return [Get]("EnquiryDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("EnquiryDate", Value)
        End Set
    End Property

    ''' <summary>
    ''' There is no setter, so the reference number can be read through this wrapper but never
    ''' assigned. The value from [Get] is returned as an Integer.
    ''' </summary>
    Public ReadOnly Property EnquiryRefNo() As Integer
        Get
            Return [Get]("EnquiryRefNo")
        End Get
    End Property

    Public Property EnquirySource() As EnquirySource
        Get
            ' The getter does not return the stored column itself. It passes the raw EnquirySource
            ' value through Q, appends it to the filter text "EnquirySource=", and asks FirstRow
            ' for a matching row of tblEnquirySource. If several rows share the key, only the row
            ' FirstRow returns is used.
            Dim r As DataRow = FirstRow("tblEnquirySource", "EnquirySource=" & Q([Get]("EnquirySource")))
            ' When no row matches, the property returns Nothing. Callers must test for Nothing
            ' before touching members of the result.
            If r Is Nothing Then Return Nothing
            ' A new EnquirySource wrapper is built on every read. Two reads of the same enquiry
            ' give two different objects for one row, so compare them by key rather than with Is.
            Return New EnquirySource(r)
        End Get
        Set(ByVal Value As EnquirySource)
            ' Only the key taken from the given object is stored, not the object. Value must not
            ' be Nothing, because evaluating Value.EnquirySource on Nothing throws
            ' NullReferenceException.
            [Set]("EnquirySource", Value.EnquirySource)
        End Set
    End Property

    Public Property EnquiryStatus() As EnquiryStatus
        Get
            ' Unlike EnquirySource, this key is read with GetStr and written with CStr, so the
            ' status column is handled as text on both sides. The lookup itself works the same
            ' way: the first matching row of tblEnquiryStatus is wrapped, and a miss returns
            ' Nothing.
            Dim r As DataRow = FirstRow("tblEnquiryStatus", "EnquiryStatus=" & Q(GetStr("EnquiryStatus")))
            If r Is Nothing Then Return Nothing
            Return New EnquiryStatus(r)
        End Get
        Set(ByVal Value As EnquiryStatus)
            ' CStr turns the status object's key into a String before storage, which matches the
            ' GetStr read in the getter. Value must not be Nothing.
            [Set]("EnquiryStatus", CStr(Value.EnquiryStatus))
        End Set
    End Property

    Public Property EnquiryType() As SiteType
        Get
            ' The EnquiryType column is matched against the SiteType column of tblSiteType, so
            ' this property returns a SiteType wrapper rather than a type named for enquiries. No
            ' match gives Nothing, and each read builds a fresh wrapper.
            Dim r As DataRow = FirstRow("tblSiteType", "SiteType=" & Q([Get]("EnquiryType")))
            If r Is Nothing Then Return Nothing
            Return New SiteType(r)
        End Get
        Set(ByVal Value As SiteType)
            ' The SiteTypeID of the given SiteType is what gets written. Value must not be
            ' Nothing.
            [Set]("EnquiryType", Value.SiteTypeID)
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property

    Public Property FirstName() As String
        Get
            Return GetStr("FirstName")
        End Get
        Set(ByVal Value As String)
            [Set]("FirstName", Value)
        End Set
    End Property

    Public Property GuarantorAddress() As String
        Get
            Return GetStr("GuarantorAddress")
        End Get
        Set(ByVal Value As String)
            [Set]("GuarantorAddress", Value)
        End Set
    End Property

    Public Property GuarantorContactNo() As String
        Get
            Return GetStr("GuarantorContactNo")
        End Get
        Set(ByVal Value As String)
            [Set]("GuarantorContactNo", Value)
        End Set
    End Property

    Public Property GuarantorName() As String
        Get
            Return GetStr("GuarantorName")
        End Get
        Set(ByVal Value As String)
            [Set]("GuarantorName", Value)
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return GetStr("LastName")
        End Get
        Set(ByVal Value As String)
            [Set]("LastName", Value)
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return GetStr("Mobile")
        End Get
        Set(ByVal Value As String)
            [Set]("Mobile", Value)
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing stores 0. This class does no range check, so any Integer, including a
    ''' negative one, is written as given.
    ''' </summary>
    Public Property NoOfPeople() As Integer
        Get
            Return [Get]("NoOfPeople")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfPeople", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property

    Public Property PassportNo() As String
        Get
            Return GetStr("PassportNo")
        End Get
        Set(ByVal Value As String)
            [Set]("PassportNo", Value)
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return GetStr("Phone")
        End Get
        Set(ByVal Value As String)
            [Set]("Phone", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property ReferredBy() As String
        Get
            Return GetStr("ReferredBy")
        End Get
        Set(ByVal Value As String)
            [Set]("ReferredBy", Value)
        End Set
    End Property

    Public Property Title() As String
        Get
            Return GetStr("Title")
        End Get
        Set(ByVal Value As String)
            [Set]("Title", Value)
        End Set
    End Property

    ''' <summary>
    ''' TypeOfBusiness is returned as a bare Integer, not resolved into a lookup object the way
    ''' EnquirySource, EnquiryStatus and EnquiryType are.
    ''' </summary>
    Public Property TypeOfBusiness() As Integer
        Get
            Return [Get]("TypeOfBusiness")
        End Get
        Set(ByVal Value As Integer)
            [Set]("TypeOfBusiness", Value)
        End Set
    End Property

    Public Property WebAddress() As String
        Get
            Return GetStr("WebAddress")
        End Get
        Set(ByVal Value As String)
            [Set]("WebAddress", Value)
        End Set
    End Property
End Class


''' <summary>A proposed tenancy of a prospective client (tblProposedTenancy).</summary>
Partial Public Class ProposedTenancy
    Inherits OTIISObject

    ''' <summary>
    ''' The only constructor is Friend, so code outside this assembly cannot create a
    ''' ProposedTenancy directly.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property BusinessRegNumber() As String
        Get
            Return GetStr("BusinessRegNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("BusinessRegNumber", Value)
        End Set
    End Property

    ''' <summary>
    ''' Cabinet, ExecutiveChair, ExecutiveDesk, NoOfExt and NoOfInternet are plain Integer counts
    ''' with no validation. Assigning Nothing to any of them stores 0.
    ''' </summary>
    Public Property Cabinet() As Integer
        Get
            Return [Get]("Cabinet")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Cabinet", Value)
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return GetStr("Comment")
        End Get
        Set(ByVal Value As String)
            [Set]("Comment", Value)
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return GetStr("CompanyName")
        End Get
        Set(ByVal Value As String)
            [Set]("CompanyName", Value)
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

    Public Property ExecutiveChair() As Integer
        Get
            Return [Get]("ExecutiveChair")
        End Get
        Set(ByVal Value As Integer)
            [Set]("ExecutiveChair", Value)
        End Set
    End Property

    Public Property ExecutiveDesk() As Integer
        Get
            Return [Get]("ExecutiveDesk")
        End Get
        Set(ByVal Value As Integer)
            [Set]("ExecutiveDesk", Value)
        End Set
    End Property

    ''' <summary>
    ''' InitialTerm and NoticePeriod are bare Integers, and no unit is attached to either in this
    ''' class. Check how callers read them before changing their meaning.
    ''' </summary>
    Public Property InitialTerm() As Integer
        Get
            Return [Get]("InitialTerm")
        End Get
        Set(ByVal Value As Integer)
            [Set]("InitialTerm", Value)
        End Set
    End Property

    Public Property Mobile() As String
        Get
            Return GetStr("Mobile")
        End Get
        Set(ByVal Value As String)
            [Set]("Mobile", Value)
        End Set
    End Property

    ''' <summary>
    ''' MoveInDate and StartDate are separate columns. This class neither orders nor links them, so
    ''' each must be set on its own.
    ''' </summary>
    Public Property MoveInDate() As Date
        Get
            Return [Get]("MoveInDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("MoveInDate", Value)
        End Set
    End Property

    Public Property NoOfExt() As Integer
        Get
            Return [Get]("NoOfExt")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfExt", Value)
        End Set
    End Property

    Public Property NoOfInternet() As Integer
        Get
            Return [Get]("NoOfInternet")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfInternet", Value)
        End Set
    End Property

    ''' <summary>
    ''' NoOfPeople here belongs to the proposed tenancy's table, apart from EnquiryBook.NoOfPeople.
    ''' Setting one never updates the other.
    ''' </summary>
    Public Property NoOfPeople() As Integer
        Get
            Return [Get]("NoOfPeople")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfPeople", Value)
        End Set
    End Property

    Public Property NoticePeriod() As Integer
        Get
            Return [Get]("NoticePeriod")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoticePeriod", Value)
        End Set
    End Property

    Public Property PhoneNo() As String
        Get
            Return GetStr("PhoneNo")
        End Get
        Set(ByVal Value As String)
            [Set]("PhoneNo", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("StartDate", Value)
        End Set
    End Property

    ''' <summary>
    ''' The proposal number can be read but not set through this wrapper, because no setter is
    ''' declared.
    ''' </summary>
    Public ReadOnly Property TenancyProposalNo() As Integer
        Get
            Return [Get]("TenancyProposalNo")
        End Get
    End Property

    Public Property WebAddress() As String
        Get
            Return GetStr("WebAddress")
        End Get
        Set(ByVal Value As String)
            [Set]("WebAddress", Value)
        End Set
    End Property
End Class


''' <summary>An invoice item of a proposed tenancy (tblProposedTenancyInvoiceItem).</summary>
Partial Public Class ProposedTenancyInvoiceItem
    Inherits OTIISObject

    ''' <summary>
    ''' Only code in this assembly can wrap an invoice-item row, because the constructor is Friend.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' This flag is only stored and returned. Qty below does not consult it, so any hiding of the
    ''' quantity happens in the caller.
    ''' </summary>
    Public Property DisplayQty() As Boolean
        Get
            Return [Get]("DisplayQty")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("DisplayQty", Value)
        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return GetStr("ItemID")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemID", Value)
        End Set
    End Property

    ''' <summary>
    ''' No line total is computed in this class. A caller multiplying Qty by UnitPrice gets a
    ''' Decimal, because Integer widens to Decimal; for example, 3 × 12.50 gives 37.50.
    ''' </summary>
    Public Property Qty() As Integer
        Get
            Return [Get]("Qty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Qty", Value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal holds the price as an exact base-ten value, so amounts like 0.10 add up without
    ''' binary rounding drift.
    ''' </summary>
    Public Property UnitPrice() As Decimal
        Get
            Return [Get]("UnitPrice")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("UnitPrice", Value)
        End Set
    End Property
End Class


''' <summary>A suite allocation of a proposed tenancy (tblProposedTenancySuiteAllocation).</summary>
Partial Public Class ProposedTenancySuiteAllocation
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' No check here requires EndDate to fall on or after StartDate. Callers that need that order
    ''' must enforce it.
    ''' </summary>
    Public Property EndDate() As Date
        Get
            Return [Get]("EndDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("EndDate", Value)
        End Set
    End Property

    ''' <summary>
    ''' Price is an exact Decimal and is stored as given. This class applies no rounding or currency
    ''' scaling.
    ''' </summary>
    Public Property Price() As Decimal
        Get
            Return [Get]("Price")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Price", Value)
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("StartDate", Value)
        End Set
    End Property

    ''' <summary>
    ''' SuiteNo is a String, so any sort on it is textual. Under ordinal comparison, "10" comes
    ''' before "9".
    ''' </summary>
    Public Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
        Set(ByVal Value As String)
            [Set]("SuiteNo", Value)
        End Set
    End Property
End Class


''' <summary>A suite of a proposed tenancy (tblProposedTenancySuite).</summary>
Partial Public Class ProposedTenancySuite
    Inherits OTIISObject

    ''' <summary>
    ''' Only code in this assembly can create this suite wrapper, because the constructor is Friend.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' This column shares its name with SuiteNo on the allocation class but belongs to a different
    ''' table. The two are never synchronised here.
    ''' </summary>
    Public Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
        Set(ByVal Value As String)
            [Set]("SuiteNo", Value)
        End Set
    End Property
End Class


''' <summary>An item that proposals can offer (tblProposalItem).</summary>
Partial Public Class ProposalItem
    Inherits OTIISObject

    ''' <summary>
    ''' This class declares constructors only and no column accessors of its own.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblProposalItemRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

End Class


''' <summary>A source of prospects' enquiries (tblProspectEnquirySource).</summary>
Partial Public Class ProspectEnquirySource
    Inherits OTIISObject

    ''' <summary>
    ''' The typed-row overload is public, and the untyped DataRow overload is limited to this
    ''' assembly.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblProspectEnquirySourceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The ID is writable and is returned exactly as stored.
    ''' </summary>
    Public Property EnquirySourceID() As Integer
        Get
            Return [Get]("EnquirySourceID")
        End Get
        Set(ByVal Value As Integer)
            [Set]("EnquirySourceID", Value)
        End Set
    End Property
End Class


''' <summary>A detail of a prospect enquiry source (tblProspectEnquirySourceDetail).</summary>
Partial Public Class ProspectEnquirySourceDetail
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblProspectEnquirySourceDetailRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' There is no setter, so this flag can be read through this wrapper but never changed. The
    ''' same holds for DetailRequired.
    ''' </summary>
    Public ReadOnly Property DetailAvailable() As Boolean
        Get
            Return [Get]("DetailAvailable")
        End Get
    End Property

    Public ReadOnly Property DetailRequired() As Boolean
        Get
            Return [Get]("DetailRequired")
        End Get
    End Property

    ''' <summary>
    ''' The detail ID is writable here, unlike the two read-only flags above.
    ''' </summary>
    Public Property EnquirySourceDetailID() As Integer
        Get
            Return [Get]("EnquirySourceDetailID")
        End Get
        Set(ByVal Value As Integer)
            [Set]("EnquirySourceDetailID", Value)
        End Set
    End Property

    ''' <summary>
    ''' EnquirySourceID is returned as a plain Integer, with no lookup done. This differs from
    ''' EnquiryBook.EnquirySource, which resolves its stored key into an object.
    ''' </summary>
    Public Property EnquirySourceID() As Integer
        Get
            Return [Get]("EnquirySourceID")
        End Get
        Set(ByVal Value As Integer)
            [Set]("EnquirySourceID", Value)
        End Set
    End Property
End Class


''' <summary>A promotion of virtual-office items (tblVirtualOfficePromotion).</summary>
Partial Public Class VirtualOfficePromotion
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblVirtualOfficePromotionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' No scaling is applied, so the value read back is exactly what was stored; a stored 0.15 is
    ''' returned as 0.15. Assigning Nothing stores 0.
    ''' </summary>
    Public Property DiscountRate() As Decimal
        Get
            Return [Get]("DiscountRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DiscountRate", Value)
        End Set
    End Property
End Class


