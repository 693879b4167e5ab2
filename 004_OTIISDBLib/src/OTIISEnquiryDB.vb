Imports System.Data.SqlClient


''' <summary>
''' Everything in this class shares one SqlConnection1 and one trans field. Fill calls open and
''' close the connection themselves, while the Insert and Update enquiry methods hold it open inside
''' a transaction until their Finally blocks.
''' </summary>
Public Class OTIISEnquiryDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Lets a designer container own the component. MyClass.New() runs the parameterless
    ''' constructor first, so the configuration file is read here too, and Container must not be
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Builds the adapters with the connection string from the designer settings, then replaces
    ''' that string with the one in OTIISConfig.xml; a missing or malformed file makes construction
    ''' throw.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' Must follow InitializeComponent, because that call creates SqlConnection1 and assigns
        ' the settings string that this call overwrites.
        SetConnectionString()
    End Sub

    ''' <summary>
    ''' Skips the configuration file entirely; the given string goes to both the shared connection
    ''' and _ConnString.
    ''' </summary>
    Public Sub New(ByVal ConnectionString As String)
        MyBase.New()

        InitializeComponent()

        SqlConnection1.ConnectionString = ConnectionString
        _ConnString = ConnectionString
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The one connection used by every adapter, command and transaction in the class.
    ''' </summary>
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Adapter for tblEnquiry. Its insert ends with a SELECT on SCOPE_IDENTITY(), so the
    ''' server-assigned EnquiryNo is written back into the new DataRow. Update and delete match on
    ''' the row's Original EnquiryNo, so a row changed away or removed elsewhere affects zero rows
    ''' and raises DBConcurrencyException.
    ''' </summary>
    Friend WithEvents sdaEnquiry As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Suite-selection rows are keyed by EnquiryNo, SiteID and SuiteNo together. An update may
    ''' change all three, because its WHERE clause uses the Original values and its trailing SELECT
    ''' uses the current ones.
    ''' </summary>
    Friend WithEvents sdaEnquirySuiteSelection As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaEnquirySuiteDeal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaEnquiryValueAdd As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' sdaCity, sdaCountry, sdaLocation and sdaSite have only a SelectCommand, so they can fill
    ''' tables but cannot write changes back.
    ''' </summary>
    Friend WithEvents sdaCity As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaCountry As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaLocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaSite As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaEnquiryStatus As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand9 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' sdaEnquiryType inserts the EnquiryType key supplied by the caller. sdaEnquirySource inserts
    ''' only Description, so its key comes from the server and is not read back into the row.
    ''' </summary>
    Friend WithEvents sdaEnquiryType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaProposalItemType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand12 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaEnquirySource As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand10 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaOfficeMarket As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand11 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaUser As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand14 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Reads the view_ProposalItemPrice view; it has a SelectCommand only.
    ''' </summary>
    Friend WithEvents sdaview_ProposalItemPrice As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand15 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Adapter for online contact rows keyed by RefNo. Its insert and update both re-select the row
    ''' so the DataRow picks up server values; it is not enlisted by BeginTransaction.
    ''' </summary>
    Friend WithEvents sdaContactUs_Online As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand16 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand7 As System.Data.SqlClient.SqlCommand

    'Required by the Component Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.sdaEnquiry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquirySuiteSelection = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquirySuiteDeal = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquiryValueAdd = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.sdaCity = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand5 = New System.Data.SqlClient.SqlCommand
        Me.sdaCountry = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand6 = New System.Data.SqlClient.SqlCommand
        Me.sdaLocation = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand7 = New System.Data.SqlClient.SqlCommand
        Me.sdaSite = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand8 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquiryStatus = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand9 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquiryType = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand5 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand10 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand5 = New System.Data.SqlClient.SqlCommand
        Me.sdaProposalItemType = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand6 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand12 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand6 = New System.Data.SqlClient.SqlCommand
        Me.sdaEnquirySource = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand8 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand13 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand8 = New System.Data.SqlClient.SqlCommand
        Me.sdaOfficeMarket = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand11 = New System.Data.SqlClient.SqlCommand
        Me.sdaUser = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand14 = New System.Data.SqlClient.SqlCommand
        Me.sdaview_ProposalItemPrice = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand15 = New System.Data.SqlClient.SqlCommand
        Me.sdaContactUs_Online = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand16 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand7 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand7 = New System.Data.SqlClient.SqlCommand
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.OTIISDBLib.My.MySettings.Default.TELTELIN_OTIISConnectionString
        '
        'sdaEnquiry
        '
        Me.sdaEnquiry.DeleteCommand = Me.SqlDeleteCommand1
        Me.sdaEnquiry.InsertCommand = Me.SqlInsertCommand1
        Me.sdaEnquiry.SelectCommand = Me.SqlSelectCommand1
        Me.sdaEnquiry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryNo", "EnquiryNo"), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("PhoneNo", "PhoneNo"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("CityCode", "CityCode"), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping("EnquiryType", "EnquiryType"), New System.Data.Common.DataColumnMapping("EnquirySource", "EnquirySource"), New System.Data.Common.DataColumnMapping("Createdby", "Createdby"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("HasEnquiryBook", "HasEnquiryBook"), New System.Data.Common.DataColumnMapping("DateEnquiryBookCreated", "DateEnquiryBookCreated"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("AppointDate", "AppointDate"), New System.Data.Common.DataColumnMapping("FaxNo", "FaxNo"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("AddressLine1", "AddressLine1"), New System.Data.Common.DataColumnMapping("AddressLine2", "AddressLine2"), New System.Data.Common.DataColumnMapping("AddressLine3", "AddressLine3")})})
        Me.sdaEnquiry.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "DELETE FROM tblEnquiry WHERE (EnquiryNo = @Original_EnquiryNo)"
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "INSERT INTO tblEnquiry(Firstname, Lastname, CompanyName, PhoneNo, Note, CityCode," & _
        " Status, EnquiryType, EnquirySource, Createdby, DateCreated, Updatedby, LastUpda" & _
        "ted, HasEnquiryBook, DateEnquiryBookCreated, Title, AppointDate, FaxNo, Email, A" & _
        "ddressLine1, AddressLine2, AddressLine3) VALUES (@Firstname, @Lastname, @Company" & _
        "Name, @PhoneNo, @Note, @CityCode, @Status, @EnquiryType, @EnquirySource, @Create" & _
        "dby, @DateCreated, @Updatedby, @LastUpdated, @HasEnquiryBook, @DateEnquiryBookCr" & _
        "eated, @Title, @AppointDate, @FaxNo, @Email, @AddressLine1, @AddressLine2, @Addr" & _
        "essLine3); SELECT * FROM tblEnquiry WHERE (EnquiryNo = SCOPE_IDENTITY())"
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.NVarChar, 100, "Firstname"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.NVarChar, 100, "Lastname"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar, 100, "CompanyName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneNo", System.Data.SqlDbType.VarChar, 20, "PhoneNo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CityCode", System.Data.SqlDbType.VarChar, 4, "CityCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 4, "EnquiryType"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquirySource", System.Data.SqlDbType.Int, 4, "EnquirySource"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, "Createdby"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@HasEnquiryBook", System.Data.SqlDbType.Bit, 1, "HasEnquiryBook"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateEnquiryBookCreated", System.Data.SqlDbType.DateTime, 8, "DateEnquiryBookCreated"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointDate", System.Data.SqlDbType.DateTime, 8, "AppointDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FaxNo", System.Data.SqlDbType.NVarChar, 50, "FaxNo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "Email"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.NVarChar, 100, "AddressLine1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.NVarChar, 100, "AddressLine2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.NVarChar, 100, "AddressLine3"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT EnquiryNo, Firstname, Lastname, CompanyName, PhoneNo, Note, CityCode, Sta" & _
        "tus, EnquiryType, EnquirySource, Createdby, DateCreated, Updatedby, LastUpdated," & _
        " HasEnquiryBook, DateEnquiryBookCreated, Title, AppointDate, FaxNo, Email, Addre" & _
        "ssLine1, AddressLine2, AddressLine3 FROM tblEnquiry"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "UPDATE tblEnquiry SET Firstname = @Firstname, Lastname = @Lastname, CompanyName =" & _
        " @CompanyName, PhoneNo = @PhoneNo, Note = @Note, CityCode = @CityCode, Status = " & _
        "@Status, EnquiryType = @EnquiryType, EnquirySource = @EnquirySource, Createdby =" & _
        " @Createdby, DateCreated = @DateCreated, Updatedby = @Updatedby, LastUpdated = @" & _
        "LastUpdated, HasEnquiryBook = @HasEnquiryBook, DateEnquiryBookCreated = @DateEnqu" & _
        "iryBookCreated, Title = @Title, AppointDate = @AppointDate, FaxNo = @FaxNo, Emai" & _
        "l = @Email, AddressLine1 = @AddressLine1, AddressLine2 = @AddressLine2, AddressL" & _
        "ine3 = @AddressLine3 WHERE (EnquiryNo = @Original_EnquiryNo)"
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Firstname", System.Data.SqlDbType.NVarChar, 100, "Firstname"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Lastname", System.Data.SqlDbType.NVarChar, 100, "Lastname"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar, 100, "CompanyName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneNo", System.Data.SqlDbType.VarChar, 20, "PhoneNo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 300, "Note"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CityCode", System.Data.SqlDbType.VarChar, 4, "CityCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Status", System.Data.SqlDbType.Int, 4, "Status"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 4, "EnquiryType"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquirySource", System.Data.SqlDbType.Int, 4, "EnquirySource"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Createdby", System.Data.SqlDbType.VarChar, 50, "Createdby"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateCreated", System.Data.SqlDbType.DateTime, 8, "DateCreated"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Updatedby", System.Data.SqlDbType.VarChar, 50, "Updatedby"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastUpdated", System.Data.SqlDbType.DateTime, 8, "LastUpdated"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@HasEnquiryBook", System.Data.SqlDbType.Bit, 1, "HasEnquiryBook"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateEnquiryBookCreated", System.Data.SqlDbType.DateTime, 8, "DateEnquiryBookCreated"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Title", System.Data.SqlDbType.VarChar, 50, "Title"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AppointDate", System.Data.SqlDbType.DateTime, 8, "AppointDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FaxNo", System.Data.SqlDbType.NVarChar, 50, "FaxNo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "Email"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine1", System.Data.SqlDbType.NVarChar, 100, "AddressLine1"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine2", System.Data.SqlDbType.NVarChar, 100, "AddressLine2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@AddressLine3", System.Data.SqlDbType.NVarChar, 100, "AddressLine3"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaEnquirySuiteSelection
        '
        Me.sdaEnquirySuiteSelection.DeleteCommand = Me.SqlDeleteCommand2
        Me.sdaEnquirySuiteSelection.InsertCommand = Me.SqlInsertCommand2
        Me.sdaEnquirySuiteSelection.SelectCommand = Me.SqlSelectCommand2
        Me.sdaEnquirySuiteSelection.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiry_SuiteSelection", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryNo", "EnquiryNo"), New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("SuiteNo", "SuiteNo"), New System.Data.Common.DataColumnMapping("StartDate", "StartDate"), New System.Data.Common.DataColumnMapping("Capacity", "Capacity"), New System.Data.Common.DataColumnMapping("ExternalView", "ExternalView"), New System.Data.Common.DataColumnMapping("ListPrice", "ListPrice")})})
        Me.sdaEnquirySuiteSelection.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "DELETE FROM tblEnquiry_SuiteSelection WHERE (EnquiryNo = @Original_EnquiryNo) AN" & _
        "D (SiteID = @Original_SiteID) AND (SuiteNo = @Original_SuiteNo)"
        Me.SqlDeleteCommand2.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuiteNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "INSERT INTO tblEnquiry_SuiteSelection(EnquiryNo, SiteID, SuiteNo, StartDate, Cap" & _
        "acity, ExternalView, ListPrice) VALUES (@EnquiryNo, @SiteID, @SuiteNo, @StartDat" & _
        "e, @Capacity, @ExternalView, @ListPrice); SELECT EnquiryNo, SiteID, SuiteNo, Sta" & _
        "rtDate, Capacity, ExternalView, ListPrice FROM tblEnquiry_SuiteSelection WHERE (" & _
        "EnquiryNo = @EnquiryNo) AND (SiteID = @SiteID) AND (SuiteNo = @SuiteNo)"
        Me.SqlInsertCommand2.Connection = Me.SqlConnection1
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 50, "SiteID"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, "SuiteNo"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capacity", System.Data.SqlDbType.SmallInt, 2, "Capacity"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ExternalView", System.Data.SqlDbType.Bit, 1, "ExternalView"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "SELECT EnquiryNo, SiteID, SuiteNo, StartDate, Capacity, ExternalView, ListPrice F" & _
        "ROM tblEnquiry_SuiteSelection"
        Me.SqlSelectCommand2.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "UPDATE tblEnquiry_SuiteSelection SET EnquiryNo = @EnquiryNo, SiteID = @SiteID, Su" & _
        "iteNo = @SuiteNo, StartDate = @StartDate, Capacity = @Capacity, ExternalView = @" & _
        "ExternalView, ListPrice = @ListPrice WHERE (EnquiryNo = @Original_EnquiryNo) AND" & _
        " (SiteID = @Original_SiteID) AND (SuiteNo = @Original_SuiteNo); SELECT EnquiryNo," & _
        " SiteID, SuiteNo, StartDate, Capacity, ExternalView, ListPrice FROM tblEnquiry_S" & _
        "uiteSelection WHERE (EnquiryNo = @EnquiryNo) AND (SiteID = @SiteID) AND (SuiteNo" & _
        " = @SuiteNo)"
        Me.SqlUpdateCommand2.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SiteID", System.Data.SqlDbType.VarChar, 50, "SiteID"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SuiteNo", System.Data.SqlDbType.Int, 4, "SuiteNo"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@StartDate", System.Data.SqlDbType.DateTime, 8, "StartDate"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capacity", System.Data.SqlDbType.SmallInt, 2, "Capacity"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ExternalView", System.Data.SqlDbType.Bit, 1, "ExternalView"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ListPrice", System.Data.SqlDbType.Money, 8, "ListPrice"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SiteID", System.Data.SqlDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SiteID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SuiteNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SuiteNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaEnquirySuiteDeal
        '
        Me.sdaEnquirySuiteDeal.DeleteCommand = Me.SqlDeleteCommand3
        Me.sdaEnquirySuiteDeal.InsertCommand = Me.SqlInsertCommand3
        Me.sdaEnquirySuiteDeal.SelectCommand = Me.SqlSelectCommand3
        Me.sdaEnquirySuiteDeal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiry_SuiteDeal", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryNo", "EnquiryNo"), New System.Data.Common.DataColumnMapping("PeriodOrderIdx", "PeriodOrderIdx"), New System.Data.Common.DataColumnMapping("DealMonths", "DealMonths"), New System.Data.Common.DataColumnMapping("DealRate", "DealRate")})})
        Me.sdaEnquirySuiteDeal.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "DELETE FROM tblEnquiry_SuiteDeal WHERE (EnquiryNo = @Original_EnquiryNo)"
        Me.SqlDeleteCommand3.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = "INSERT INTO tblEnquiry_SuiteDeal(EnquiryNo, PeriodOrderIdx, DealMonths, DealRate)" & _
        " VALUES (@EnquiryNo, @PeriodOrderIdx, @DealMonths, @DealRate); SELECT EnquiryNo," & _
        " PeriodOrderIdx, DealMonths, DealRate FROM tblEnquiry_SuiteDeal WHERE (EnquiryNo" & _
        " = @EnquiryNo)"
        Me.SqlInsertCommand3.Connection = Me.SqlConnection1
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PeriodOrderIdx", System.Data.SqlDbType.Int, 4, "PeriodOrderIdx"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DealMonths", System.Data.SqlDbType.Int, 4, "DealMonths"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DealRate", System.Data.SqlDbType.Money, 8, "DealRate"))
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "SELECT EnquiryNo, PeriodOrderIdx, DealMonths, DealRate FROM tblEnquiry_SuiteDeal"
        Me.SqlSelectCommand3.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = "UPDATE tblEnquiry_SuiteDeal SET EnquiryNo = @EnquiryNo, PeriodOrderIdx = @Period" & _
        "OrderIdx, DealMonths = @DealMonths, DealRate = @DealRate WHERE (EnquiryNo = @Ori" & _
        "ginal_EnquiryNo); SELECT EnquiryNo, PeriodOrderIdx, DealMonths, DealRate FROM tb" & _
        "lEnquiry_SuiteDeal WHERE (EnquiryNo = @EnquiryNo)"
        Me.SqlUpdateCommand3.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PeriodOrderIdx", System.Data.SqlDbType.Int, 4, "PeriodOrderIdx"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DealMonths", System.Data.SqlDbType.Int, 4, "DealMonths"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DealRate", System.Data.SqlDbType.Money, 8, "DealRate"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaEnquiryValueAdd
        '
        Me.sdaEnquiryValueAdd.DeleteCommand = Me.SqlDeleteCommand4
        Me.sdaEnquiryValueAdd.InsertCommand = Me.SqlInsertCommand4
        Me.sdaEnquiryValueAdd.SelectCommand = Me.SqlSelectCommand4
        Me.sdaEnquiryValueAdd.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiry_ValueAdd", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryNo", "EnquiryNo"), New System.Data.Common.DataColumnMapping("ProposedItemType", "ProposedItemType"), New System.Data.Common.DataColumnMapping("Qty", "Qty")})})
        Me.sdaEnquiryValueAdd.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "DELETE FROM tblEnquiry_ValueAdd WHERE (EnquiryNo = @Original_EnquiryNo)"
        Me.SqlDeleteCommand4.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = "INSERT INTO tblEnquiry_ValueAdd(EnquiryNo, ProposedItemType, Qty) VALUES (@Enqui" & _
        "ryNo, @ProposedItemType, @Qty); SELECT EnquiryNo, ProposedItemType, Qty FROM tbl" & _
        "Enquiry_ValueAdd WHERE (EnquiryNo = @EnquiryNo)"
        Me.SqlInsertCommand4.Connection = Me.SqlConnection1
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProposedItemType", System.Data.SqlDbType.Int, 4, "ProposedItemType"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"))
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "SELECT EnquiryNo, ProposedItemType, Qty FROM tblEnquiry_ValueAdd"
        Me.SqlSelectCommand4.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = "UPDATE tblEnquiry_ValueAdd SET EnquiryNo = @EnquiryNo, ProposedItemType = @Propo" & _
        "sedItemType, Qty = @Qty WHERE (EnquiryNo = @Original_EnquiryNo); SELECT EnquiryN" & _
        "o, ProposedItemType, Qty FROM tblEnquiry_ValueAdd WHERE (EnquiryNo = @EnquiryNo)"
        Me.SqlUpdateCommand4.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryNo", System.Data.SqlDbType.Int, 4, "EnquiryNo"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProposedItemType", System.Data.SqlDbType.Int, 4, "ProposedItemType"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qty", System.Data.SqlDbType.Int, 4, "Qty"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryNo", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaCity
        '
        Me.sdaCity.SelectCommand = Me.SqlSelectCommand5
        Me.sdaCity.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCity", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CityCode", "CityCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode")})})
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "SELECT CityCode, Description, CountryCode FROM tblCity"
        Me.SqlSelectCommand5.Connection = Me.SqlConnection1
        '
        'sdaCountry
        '
        Me.sdaCountry.SelectCommand = Me.SqlSelectCommand6
        Me.sdaCountry.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblCountry", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CountryCode", "CountryCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("TaxOn", "TaxOn"), New System.Data.Common.DataColumnMapping("CurrencyCode", "CurrencyCode"), New System.Data.Common.DataColumnMapping("InterestRate", "InterestRate"), New System.Data.Common.DataColumnMapping("CalcDay", "CalcDay"), New System.Data.Common.DataColumnMapping("CultureCode", "CultureCode")})})
        '
        'SqlSelectCommand6
        '
        Me.SqlSelectCommand6.CommandText = "SELECT CountryCode, Description, TaxOn, CurrencyCode, InterestRate, CalcDay, Cult" & _
        "ureCode FROM tblCountry"
        Me.SqlSelectCommand6.Connection = Me.SqlConnection1
        '
        'sdaLocation
        '
        Me.sdaLocation.SelectCommand = Me.SqlSelectCommand7
        Me.sdaLocation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblLocation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("CityCode", "CityCode"), New System.Data.Common.DataColumnMapping("DefaultChargePerMin", "DefaultChargePerMin"), New System.Data.Common.DataColumnMapping("DefaultChargePerMB", "DefaultChargePerMB"), New System.Data.Common.DataColumnMapping("Complementary", "Complementary"), New System.Data.Common.DataColumnMapping("ChargeType", "ChargeType")})})
        '
        'SqlSelectCommand7
        '
        Me.SqlSelectCommand7.CommandText = "SELECT LocationCode, Description, CityCode, DefaultChargePerMin, DefaultChargePer" & _
        "MB, Complementary, ChargeType FROM tblLocation"
        Me.SqlSelectCommand7.Connection = Me.SqlConnection1
        '
        'sdaSite
        '
        Me.sdaSite.SelectCommand = Me.SqlSelectCommand8
        Me.sdaSite.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblSite", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("SiteName", "SiteName"), New System.Data.Common.DataColumnMapping("AccountSummary", "AccountSummary"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode")})})
        '
        'SqlSelectCommand8
        '
        Me.SqlSelectCommand8.CommandText = "SELECT SiteID, SiteName, AccountSummary, LocationCode FROM tblSite"
        Me.SqlSelectCommand8.Connection = Me.SqlConnection1
        '
        'sdaEnquiryStatus
        '
        Me.sdaEnquiryStatus.SelectCommand = Me.SqlSelectCommand9
        Me.sdaEnquiryStatus.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiryStatus", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryStatus", "EnquiryStatus"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        '
        'SqlSelectCommand9
        '
        Me.SqlSelectCommand9.CommandText = "SELECT EnquiryStatus, Description FROM tblEnquiryStatus"
        Me.SqlSelectCommand9.Connection = Me.SqlConnection1
        '
        'sdaEnquiryType
        '
        Me.sdaEnquiryType.DeleteCommand = Me.SqlDeleteCommand5
        Me.sdaEnquiryType.InsertCommand = Me.SqlInsertCommand5
        Me.sdaEnquiryType.SelectCommand = Me.SqlSelectCommand10
        Me.sdaEnquiryType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquiryType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquiryType", "EnquiryType"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaEnquiryType.UpdateCommand = Me.SqlUpdateCommand5
        '
        'SqlDeleteCommand5
        '
        Me.SqlDeleteCommand5.CommandText = "DELETE FROM tblEnquiryType WHERE (EnquiryType = @Original_EnquiryType)"
        Me.SqlDeleteCommand5.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryType", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand5
        '
        Me.SqlInsertCommand5.CommandText = "INSERT INTO tblEnquiryType(EnquiryType, Description) VALUES (@EnquiryType, @Descr" & _
        "iption)"
        Me.SqlInsertCommand5.Connection = Me.SqlConnection1
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 4, "EnquiryType"))
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"))
        '
        'SqlSelectCommand10
        '
        Me.SqlSelectCommand10.CommandText = "SELECT EnquiryType, Description FROM tblEnquiryType"
        Me.SqlSelectCommand10.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand5
        '
        Me.SqlUpdateCommand5.CommandText = "UPDATE tblEnquiryType SET EnquiryType = @EnquiryType, Description = @Description " & _
        "WHERE (EnquiryType = @Original_EnquiryType)"
        Me.SqlUpdateCommand5.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EnquiryType", System.Data.SqlDbType.Int, 4, "EnquiryType"))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquiryType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquiryType", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaProposalItemType
        '
        Me.sdaProposalItemType.DeleteCommand = Me.SqlDeleteCommand6
        Me.sdaProposalItemType.InsertCommand = Me.SqlInsertCommand6
        Me.sdaProposalItemType.SelectCommand = Me.SqlSelectCommand12
        Me.sdaProposalItemType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblProposalItemType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProposalItemType", "ProposalItemType"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaProposalItemType.UpdateCommand = Me.SqlUpdateCommand6
        '
        'SqlDeleteCommand6
        '
        Me.SqlDeleteCommand6.CommandText = "DELETE FROM tblProposalItemType WHERE (ProposalItemType = @Original_ProposalItem" & _
        "Type)"
        Me.SqlDeleteCommand6.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProposalItemType", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand6
        '
        Me.SqlInsertCommand6.CommandText = "INSERT INTO tblProposalItemType(ProposalItemType, Description) VALUES (@Proposal" & _
        "ItemType, @Description)"
        Me.SqlInsertCommand6.Connection = Me.SqlConnection1
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, "ProposalItemType"))
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"))
        '
        'SqlSelectCommand12
        '
        Me.SqlSelectCommand12.CommandText = "SELECT ProposalItemType, Description FROM tblProposalItemType"
        Me.SqlSelectCommand12.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand6
        '
        Me.SqlUpdateCommand6.CommandText = "UPDATE tblProposalItemType SET ProposalItemType = @ProposalItemType, Description" & _
        " = @Description WHERE (ProposalItemType = @Original_ProposalItemType)"
        Me.SqlUpdateCommand6.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProposalItemType", System.Data.SqlDbType.Int, 4, "ProposalItemType"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 100, "Description"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ProposalItemType", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProposalItemType", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaEnquirySource
        '
        Me.sdaEnquirySource.DeleteCommand = Me.SqlDeleteCommand8
        Me.sdaEnquirySource.InsertCommand = Me.SqlInsertCommand8
        Me.sdaEnquirySource.SelectCommand = Me.SqlSelectCommand13
        Me.sdaEnquirySource.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblEnquirySource", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EnquirySource", "EnquirySource"), New System.Data.Common.DataColumnMapping("Description", "Description")})})
        Me.sdaEnquirySource.UpdateCommand = Me.SqlUpdateCommand8
        '
        'SqlDeleteCommand8
        '
        Me.SqlDeleteCommand8.CommandText = "DELETE FROM tblEnquirySource WHERE (EnquirySource = @Original_EnquirySource)"
        Me.SqlDeleteCommand8.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquirySource", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquirySource", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand8
        '
        Me.SqlInsertCommand8.CommandText = "INSERT INTO tblEnquirySource(Description) VALUES (@Description)"
        Me.SqlInsertCommand8.Connection = Me.SqlConnection1
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"))
        '
        'SqlSelectCommand13
        '
        Me.SqlSelectCommand13.CommandText = "SELECT EnquirySource, Description FROM tblEnquirySource"
        Me.SqlSelectCommand13.Connection = Me.SqlConnection1
        '
        'SqlUpdateCommand8
        '
        Me.SqlUpdateCommand8.CommandText = "UPDATE tblEnquirySource SET Description = @Description WHERE (EnquirySource = @Or" & _
        "iginal_EnquirySource)"
        Me.SqlUpdateCommand8.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Description", System.Data.SqlDbType.VarChar, 50, "Description"))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EnquirySource", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EnquirySource", System.Data.DataRowVersion.Original, Nothing))
        '
        'sdaOfficeMarket
        '
        Me.sdaOfficeMarket.SelectCommand = Me.SqlSelectCommand11
        Me.sdaOfficeMarket.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblOfficeMarket", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("LeaseRisk", "LeaseRisk"), New System.Data.Common.DataColumnMapping("SecurityDeposit", "SecurityDeposit"), New System.Data.Common.DataColumnMapping("OfficeFitOut", "OfficeFitOut"), New System.Data.Common.DataColumnMapping("SecretarySalary", "SecretarySalary"), New System.Data.Common.DataColumnMapping("ReceptionistSalary", "ReceptionistSalary"), New System.Data.Common.DataColumnMapping("PhonePrice", "PhonePrice"), New System.Data.Common.DataColumnMapping("InternetPrice", "InternetPrice"), New System.Data.Common.DataColumnMapping("MinOfficeSize", "MinOfficeSize"), New System.Data.Common.DataColumnMapping("MonthlyRent", "MonthlyRent"), New System.Data.Common.DataColumnMapping("DateCreated", "DateCreated"), New System.Data.Common.DataColumnMapping("Createdby", "Createdby"), New System.Data.Common.DataColumnMapping("LastUpdated", "LastUpdated"), New System.Data.Common.DataColumnMapping("Updatedby", "Updatedby")})})
        '
        'SqlSelectCommand11
        '
        Me.SqlSelectCommand11.CommandText = "SELECT LocationCode, LeaseRisk, SecurityDeposit, OfficeFitOut, SecretarySalary, " & _
        "ReceptionistSalary, PhonePrice, InternetPrice, MinOfficeSize, MonthlyRent, DateC" & _
        "reated, Createdby, LastUpdated, Updatedby FROM tblOfficeMarket"
        Me.SqlSelectCommand11.Connection = Me.SqlConnection1
        '
        'sdaUser
        '
        Me.sdaUser.SelectCommand = Me.SqlSelectCommand14
        Me.sdaUser.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblUser", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("UserID", "UserID"), New System.Data.Common.DataColumnMapping("Username", "Username"), New System.Data.Common.DataColumnMapping("Firstname", "Firstname"), New System.Data.Common.DataColumnMapping("Lastname", "Lastname"), New System.Data.Common.DataColumnMapping("AltFirstname", "AltFirstname"), New System.Data.Common.DataColumnMapping("AltLastname", "AltLastname"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("AltTitle", "AltTitle"), New System.Data.Common.DataColumnMapping("LastPasswordChange", "LastPasswordChange"), New System.Data.Common.DataColumnMapping("Email", "Email")})})
        '
        'SqlSelectCommand14
        '
        Me.SqlSelectCommand14.CommandText = "SELECT UserID, Username, Firstname, Lastname, AltFirstname, AltLastname, Title, " & _
        "AltTitle, LastPasswordChange, Email FROM tblUser"
        Me.SqlSelectCommand14.Connection = Me.SqlConnection1
        '
        'sdaview_ProposalItemPrice
        '
        Me.sdaview_ProposalItemPrice.SelectCommand = Me.SqlSelectCommand15
        Me.sdaview_ProposalItemPrice.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "view_ProposalItemPrice", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SiteID", "SiteID"), New System.Data.Common.DataColumnMapping("Description", "Description"), New System.Data.Common.DataColumnMapping("ItemID", "ItemID"), New System.Data.Common.DataColumnMapping("ProposalItemType", "ProposalItemType"), New System.Data.Common.DataColumnMapping("Price", "Price")})})
        '
        'SqlSelectCommand15
        '
        Me.SqlSelectCommand15.CommandText = "SELECT SiteID, Description, ItemID, ProposalItemType, Price FROM view_ProposalIt" & _
        "emPrice"
        Me.SqlSelectCommand15.Connection = Me.SqlConnection1
        '
        'sdaContactUs_Online
        '
        Me.sdaContactUs_Online.DeleteCommand = Me.SqlDeleteCommand7
        Me.sdaContactUs_Online.InsertCommand = Me.SqlInsertCommand7
        Me.sdaContactUs_Online.SelectCommand = Me.SqlSelectCommand16
        Me.sdaContactUs_Online.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblContactUs_Online", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("RefNo", "RefNo"), New System.Data.Common.DataColumnMapping("DomainName", "DomainName"), New System.Data.Common.DataColumnMapping("FullName", "FullName"), New System.Data.Common.DataColumnMapping("CompanyName", "CompanyName"), New System.Data.Common.DataColumnMapping("PhoneNo", "PhoneNo"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("LocationCode", "LocationCode"), New System.Data.Common.DataColumnMapping("Note", "Note"), New System.Data.Common.DataColumnMapping("Referer", "Referer")})})
        Me.sdaContactUs_Online.UpdateCommand = Me.SqlUpdateCommand7
        '
        'SqlSelectCommand16
        '
        Me.SqlSelectCommand16.CommandText = "SELECT RefNo, DomainName, FullName, CompanyName, PhoneNo, Email, LocationCode, N" & _
        "ote, Referer FROM tblContactUs_Online"
        Me.SqlSelectCommand16.Connection = Me.SqlConnection1
        '
        'SqlInsertCommand7
        '
        Me.SqlInsertCommand7.CommandText = "INSERT INTO tblContactUs_Online(DomainName, FullName, CompanyName, PhoneNo, Emai" & _
        "l, LocationCode, Note, Referer) VALUES (@DomainName, @FullName, @CompanyName, @P" & _
        "honeNo, @Email, @LocationCode, @Note, @Referer); SELECT RefNo, DomainName, FullN" & _
        "ame, CompanyName, PhoneNo, Email, LocationCode, Note, Referer FROM tblContactUs_" & _
        "Online WHERE (RefNo = @@IDENTITY)"
        Me.SqlInsertCommand7.Connection = Me.SqlConnection1
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DomainName", System.Data.SqlDbType.VarChar, 50, "DomainName"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FullName", System.Data.SqlDbType.NVarChar, 100, "FullName"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar, 100, "CompanyName"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneNo", System.Data.SqlDbType.NVarChar, 20, "PhoneNo"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, "LocationCode"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 1000, "Note"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Referer", System.Data.SqlDbType.NVarChar, 100, "Referer"))
        '
        'SqlUpdateCommand7
        '
        Me.SqlUpdateCommand7.CommandText = "UPDATE tblContactUs_Online SET DomainName = @DomainName, FullName = @FullName, C" & _
        "ompanyName = @CompanyName, PhoneNo = @PhoneNo, Email = @Email, LocationCode = @L" & _
        "ocationCode, Note = @Note, Referer = @Referer WHERE (RefNo = @Original_RefNo); S" & _
        "ELECT RefNo, DomainName, FullName, CompanyName, PhoneNo, Email, LocationCode, No" & _
        "te, Referer FROM tblContactUs_Online WHERE (RefNo = @RefNo)"
        Me.SqlUpdateCommand7.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DomainName", System.Data.SqlDbType.VarChar, 50, "DomainName"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FullName", System.Data.SqlDbType.NVarChar, 100, "FullName"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CompanyName", System.Data.SqlDbType.NVarChar, 100, "CompanyName"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneNo", System.Data.SqlDbType.NVarChar, 20, "PhoneNo"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.VarChar, 100, "Email"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LocationCode", System.Data.SqlDbType.VarChar, 3, "LocationCode"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.NVarChar, 1000, "Note"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Referer", System.Data.SqlDbType.NVarChar, 100, "Referer"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RefNo", System.Data.SqlDbType.Int, 4, "RefNo"))
        '
        'SqlDeleteCommand7
        '
        Me.SqlDeleteCommand7.CommandText = "DELETE FROM tblContactUs_Online WHERE (RefNo = @Original_RefNo)"
        Me.SqlDeleteCommand7.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_RefNo", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RefNo", System.Data.DataRowVersion.Original, Nothing))

    End Sub

#End Region

#Region "CONSTANT"
    'tables 
    Public Const tblEnquiry_tblEnquiry_SuiteSelection As String = "tblEnquiry-tblEnquiry_SuiteSelection"
    ''' <summary>
    ''' Relation names for DataSet.Relations; a name can appear only once per DataSet, so building
    ''' the same relations twice on one DataSet throws.
    ''' </summary>
    Public Const tblEnquiry_tblEnquiry_SuiteDeal As String = "tblEnquiry-tblEnquiry_SuiteDeal"
    Public Const tblEnquiry_tblEnquiry_ValueAdd As String = "tblEnquiry-tblEnquiry_ValueAdd"
    Public Const tblEnquiryType_tblEnquiry As String = "tblEnquiryType-tblEnquiry"
    Public Const tblCountry_tblCity As String = "tblCountry-tblCity"
    Public Const tblCity_tblLocation As String = "tblCity-tblLocation"
    Public Const tblLocation_tblSite As String = "tblLocation-tblSite"
    Public Const tblLocation_tblOfficeMarket As String = "tblLocation_tblOfficeMarket"
    Public Const tblSite_tblSuite As String = "tblSite-tblSuite"

    ''' <summary>
    ''' Table names used both as Fill targets and as keys into DataSet.Tables; a name that doesn't
    ''' match a filled table makes the relation builders get Nothing for that table.
    ''' </summary>
    Private Const tblEnquiry As String = "tblEnquiry"
    Private Const tblEnquiry_Archive As String = "tblEnquiry_Archive"
    Private Const tblEnquiry_SuiteSelection As String = "tblEnquiry_SuiteSelection"
    Private Const tblEnquiry_SuiteDeal As String = "tblEnquiry_SuiteDeal"
    Private Const tblEnquiry_ValueAdd As String = "tblEnquiry_ValueAdd"
    Private Const tblCountry As String = "tblCountry"

    'SP
    Private Const sp_DeleteEnquiry As String = "sp_DeleteEnquiry"

    'Added 01/02/06
    Private Const tblCity As String = "tblCity"
    Private Const tblLocation As String = "tblLocation"
    Private Const tblOfficeMarket As String = "tblOfficeMarket"
    Private Const tblSite As String = "tblSite"
    Private Const tblSuite As String = "tblSuite"
    Private Const tbActiveSuite As String = "tbActiveSuite"
    Private Const tblEnquiryStatus As String = "tblEnquiryStatus"
    Private Const tblEnquirySource As String = "tblEnquirySource"
    Private Const tblEnquiryType As String = "tblEnquiryType"
    Private Const tblProposalItemType As String = "tblProposalItemType"
    Private Const tblUser As String = "tblUser"
    Private Const view_ProposalItemPrice As String = "view_ProposalItemPrice"

    Private Const sp_GlobalEnquirySearch As String = "sp_GlobalEnquirySearch"
    Private Const sp_GlobalClientSearch As String = "sp_GlobalClientSearch"

    ''' <summary>
    ''' Column names used by the relation builders to find the key columns.
    ''' </summary>
    Private Const EnquiryNo As String = "EnquiryNo"
    Private Const EnquiryType As String = "EnquiryType"
    Private Const CountryCode As String = "CountryCode"
    Private Const CityCode As String = "CityCode"
    Private Const LocationCode As String = "LocationCode"
    Private Const SiteID As String = "SiteID"
    Private Const SuiteNo As String = "SuiteNo"

    Private Const sp_CreateEnquiryBookFromEnquiry As String = "sp_CreateEnquiryBookFromEnquiry"
    'Added 01/02/06()
    Private Const sp_GetSuiteStatusByCity As String = "sp_GetSuiteStatusByCity"
    Private Const sp_GetSuiteStatusByLocation As String = "sp_GetSuiteStatusByLocation"

#End Region

#Region "GLOBAL VARIABLE"
    ''' <summary>
    ''' Holds the DataSet last built by either GetAllSuiteViewData method; each call replaces it
    ''' with the same object it returns.
    ''' </summary>
    Private WithEvents ds As DataSet
    ''' <summary>
    ''' Copy of the active connection string, set by SetConnectionString or by the string
    ''' constructor.
    ''' </summary>
    Private _ConnString As String
    ''' <summary>
    ''' Set by BeginTransaction and read by UpdateData when a conflict needs a rollback;
    ''' Insert/UpdateEnquiryData reset it to Nothing when they finish, so it is valid only during
    ''' one of those calls.
    ''' </summary>
    Private trans As SqlTransaction

#End Region

#Region "Properties"
#Region "SetConnectionString"
    ''' <summary>
    ''' Reads OTIISConfig.xml from the application base directory into a DataSet and takes the
    ''' ConnectionString column of the first tbl_Config row; a missing file, table or row raises an
    ''' exception that passes up to the constructor's caller.
    ''' </summary>
    Private Sub SetConnectionString()
        Try
            ' This local ds hides the class field, so the field is left untouched.
            Dim ds As New DataSet
            ds.ReadXml(AppDomain.CurrentDomain.BaseDirectory & "\OTIISConfig.xml")
            _ConnString = CStr(ds.Tables("tbl_Config").Rows(0)("ConnectionString"))
            SqlConnection1.ConnectionString = CStr(ds.Tables("tbl_Config").Rows(0)("ConnectionString"))
        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub
#End Region

#Region "GetConnectionString"
    ''' <summary>
    ''' Same lookup as SetConnectionString, but Shared and returning the string without touching any
    ''' instance.
    ''' </summary>
    Private Shared Function GetConnectionString() As String
        Try
            Dim ds As New DataSet
            ds.ReadXml(AppDomain.CurrentDomain.BaseDirectory & "\OTIISConfig.xml")
            Return CStr(ds.Tables("tbl_Config").Rows(0)("ConnectionString"))
        Catch ex As Exception
            Throw (ex)
        End Try
    End Function
#End Region

#End Region

#Region "Private Subs"
#Region "BuildEnquiryDataRelation"
    ''' <summary>
    ''' Links tblEnquiry to its three child tables and tblEnquiryType to tblEnquiry, so all five
    ''' tables must already exist in ds under these names. Only the first relation creates
    ''' constraints, a unique key on tblEnquiry.EnquiryNo and a foreign key on the suite selections;
    ''' the others pass False, so unmatched child rows are accepted.
    ''' </summary>
    Public Shared Sub BuildEnquiryRelationship(ByVal ds As DataSet)
        Dim dr As DataRelation

        dr = New DataRelation(tblEnquiry_tblEnquiry_SuiteSelection, ds.Tables(tblEnquiry).Columns(EnquiryNo), ds.Tables(tblEnquiry_SuiteSelection).Columns(EnquiryNo))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblEnquiry_tblEnquiry_SuiteDeal, ds.Tables(tblEnquiry).Columns(EnquiryNo), ds.Tables(tblEnquiry_SuiteDeal).Columns(EnquiryNo), False)
        ds.Relations.Add(dr)

        dr = New DataRelation(tblEnquiry_tblEnquiry_ValueAdd, ds.Tables(tblEnquiry).Columns(EnquiryNo), ds.Tables(tblEnquiry_ValueAdd).Columns(EnquiryNo), False)
        ds.Relations.Add(dr)

        dr = New DataRelation(tblEnquiryType_tblEnquiry, ds.Tables(tblEnquiryType).Columns(EnquiryType), ds.Tables(tblEnquiry).Columns(EnquiryType), False)
        ds.Relations.Add(dr)
    End Sub

#End Region

#Region "BuildBaseContactRelation"
    ''' <summary>
    ''' All four relations here create constraints, so every city's CountryCode, and every
    ''' location's, site's and office market's parent code, must exist in the parent table. Adding a
    ''' relation validates the rows already loaded and throws on an unmatched one.
    ''' </summary>
    Private Sub BuildBaseRelationship(ByVal ds As DataSet)
        Dim dr As DataRelation

        dr = New DataRelation(tblCountry_tblCity, ds.Tables(tblCountry).Columns(CountryCode), ds.Tables(tblCity).Columns(CountryCode), True)
        ds.Relations.Add(dr)

        dr = New DataRelation(tblCity_tblLocation, ds.Tables(tblCity).Columns(CityCode), ds.Tables(tblLocation).Columns(CityCode))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblLocation_tblSite, ds.Tables(tblLocation).Columns(LocationCode), ds.Tables(tblSite).Columns(LocationCode))
        ds.Relations.Add(dr)

        dr = New DataRelation(tblLocation_tblOfficeMarket, ds.Tables(tblLocation).Columns(LocationCode), ds.Tables(tblOfficeMarket).Columns(LocationCode))
        ds.Relations.Add(dr)

    End Sub
#End Region

#End Region

#Region "Public Subs and Functions"

#Region "Login"
    ''' <summary>
    ''' Matches username and password through parameters, so the values are never spliced into the
    ''' SQL text. The DataSet is returned whether or not a row matched, so callers decide from its
    ''' row count; reading Status requires that column in tblUser.
    ''' </summary>
    Public Function Login(ByVal username As String, ByVal password As String) As System.Data.DataSet
        Dim myDS As New System.Data.DataSet

        Try

            Dim sqlCmd As New System.Data.SqlClient.SqlCommand
            sqlCmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Username", username))
            sqlCmd.Parameters.Add(New System.Data.SqlClient.SqlParameter("@password", password))
            sqlCmd.CommandText = "SELECT * FROM tblUser WHERE username=@username AND password=@password"
            sqlCmd.Connection = Me.SqlConnection1

            Dim da As New System.Data.SqlClient.SqlDataAdapter(sqlCmd)
            ' Fill opens and closes SqlConnection1 itself when the connection is closed.
            da.Fill(myDS, tblUser)

            If myDS.Tables(tblUser).Rows.Count = 1 Then
                Dim myStatus As Integer = CInt(myDS.Tables(tblUser).Rows(0)("Status"))
                Return myDS
            Else
                Return myDS
            End If
        Finally
            If Not myDS Is Nothing Then
                myDS.Dispose()
            End If
        End Try

    End Function
#End Region

#Region "InsertEnquiryData"
    ''' <summary>
    ''' Writes a whole enquiry in one transaction. The parent table goes first, so a new EnquiryNo
    ''' read back by the insert's SCOPE_IDENTITY select is on the parent row before the child
    ''' adapters run. Any exception is logged, rolled back and rethrown; Finally clears trans and
    ''' closes the connection that BeginTransaction opened.
    ''' </summary>
    Public Sub InsertEnquiryData(ByVal Enquiry As DataSet)
        Try
            BeginTransaction()

            ' LastOneWin: a row that hits a concurrency conflict is accepted locally and skipped
            ' instead of failing the save.
            UpdateData(Enquiry, sdaEnquiry, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquirySuiteSelection, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquirySuiteDeal, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquiryValueAdd, Globals.ConcurrencyResolusion.LastOneWin)

            trans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            If Not trans Is Nothing Then trans.Rollback()
            Throw (ex)
        Finally
            trans = Nothing
            SqlConnection1.Close()
        End Try
    End Sub
#End Region

#Region "GetAllEnquiryData"
    ''' <summary>
    ''' Loads only the tblEnquiry rows for one city into a new EnquiryDataSet; child tables and
    ''' relations are not loaded.
    ''' </summary>
    Public Function GetAllEnquiryData(ByVal CityCode As String) As DataSet
        Dim myDS As New EnquiryDataSet

        ' Rewrites sdaEnquiry's shared SelectCommand, so this filter stays in effect for later
        ' fills until another SetEnquiryFilter call replaces it.
        SetEnquiryFilter(CityCode)

        sdaEnquiry.Fill(myDS, tblEnquiry)


        Return myDS
    End Function
#End Region

#Region "GetEnquiryData"
    ''' <summary>
    ''' Loads one enquiry and its child rows, then adds the relations; each adapter's SelectCommand
    ''' is first rewritten to filter by EnquiryNo. A number with no matching enquiry gives empty
    ''' tables rather than an error.
    ''' </summary>
    Public Function GetEnquiryData(ByVal EnquiryNo As Integer) As DataSet
        Dim myDS As New EnquiryDataSet

        SetEnquiryFilter(EnquiryNo)

        sdaEnquiry.Fill(myDS, tblEnquiry)
        sdaEnquirySuiteSelection.Fill(myDS, tblEnquiry_SuiteSelection)
        sdaEnquirySuiteDeal.Fill(myDS, tblEnquiry_SuiteDeal)
        sdaEnquiryValueAdd.Fill(myDS, tblEnquiry_ValueAdd)
        ' Runs after the fills, so the suite-selection foreign key is checked against the rows
        ' just loaded.
        BuildEnquiryRelationship(myDS)

        Return myDS
    End Function
#End Region

#Region "UpdateEnquiryData"
    ''' <summary>
    ''' Same sequence as InsertEnquiryData. DataAdapter.Update chooses insert, update or delete per
    ''' row from its RowState, so either method handles any mix of changes.
    ''' </summary>
    Public Sub UpdateEnquiryData(ByVal Enquiry As DataSet)
        Try
            BeginTransaction()

            UpdateData(Enquiry, sdaEnquiry, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquirySuiteSelection, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquirySuiteDeal, Globals.ConcurrencyResolusion.LastOneWin)
            UpdateData(Enquiry, sdaEnquiryValueAdd, Globals.ConcurrencyResolusion.LastOneWin)

            trans.Commit()

        Catch ex As Exception
            LogErr(ex.ToString)
            If Not trans Is Nothing Then trans.Rollback()
            Throw (ex)
        Finally
            trans = Nothing
            SqlConnection1.Close()
        End Try
    End Sub
#End Region

#Region "DeleteEnquiryData"
    ''' <summary>
    ''' Deletes through the sp_DeleteEnquiry procedure with the username, not through the adapters,
    ''' so no DataSet is involved and the connection is opened and closed here.
    ''' </summary>
    Public Sub DeleteEnquiryData(ByVal EnquiryNo As Integer, ByVal Username As String)
        Dim cmd As New SqlCommand(sp_DeleteEnquiry, SqlConnection1)
        Dim param As SqlParameter
        Try

            cmd.Parameters.Add(New SqlParameter("@Username", Username))
            param = New SqlParameter("@EnquiryNo", EnquiryNo)
            param.DbType = DbType.Int32
            cmd.Parameters.Add(param)

            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw (ex)

        Finally
            ' State is converted to Boolean, so any state other than Closed (value 0) counts as
            ' true and closes the connection.
            If cmd.Connection.State Then
                cmd.Connection.Close()
            End If
        End Try
    End Sub
#End Region

#Region "UpdateData"
    ''' <summary>
    ''' Sends one table's pending changes through the given adapter. TableMappings(0).SourceTable is
    ''' "Table", which the mapping turns into the DataSet table name, such as tblEnquiry. Update
    ''' stops at the first row whose command affects zero rows and raises DBConcurrencyException;
    ''' ConcurrencyResolution decides what happens next.
    ''' </summary>
    Friend Sub UpdateData(ByVal theChanges As DataSet, ByVal sdaAdapter As SqlDataAdapter, ByVal ConcurrencyResolution As Globals.ConcurrencyResolusion)
        Try
            sdaAdapter.Update(theChanges, sdaAdapter.TableMappings(0).SourceTable)
        Catch updateEx As DBConcurrencyException
            'concurrency exception, handle likeneeded (log, notify, rollback, etc)
            Select Case ConcurrencyResolution
                ' RollBackTransaction rolls back the shared transaction and then rethrows the
                ' original exception.
                Case Globals.ConcurrencyResolusion.ThrowException
                    RollBackTransaction(trans, updateEx)
                ' Conflicts on deleted rows are swallowed. Rows after the failing one in this
                ' Update call stay unsent, because Update stopped there.
                Case Globals.ConcurrencyResolusion.IgnoreDeleteOnly
                    If updateEx.Row.RowState = DataRowState.Deleted Then
                        Exit Select
                    End If
                    RollBackTransaction(trans, updateEx)
                ' AcceptChanges marks the conflicting row Unchanged, or removes it if it was
                ' Deleted, so the recursive call skips it and goes on with the remaining rows.
                ' Example: with three modified rows where the second conflicts, the first is
                ' written, the second is accepted without being written, and the retry writes the
                ' third. Each conflict adds one level of recursion.
                Case Globals.ConcurrencyResolusion.LastOneWin
                    updateEx.Row.AcceptChanges()
                    UpdateData(theChanges, sdaAdapter, ConcurrencyResolution)
            End Select
        End Try
    End Sub
#End Region

#Region "Set Filter"
    ''' <summary>
    ''' Builds the query text by concatenating the Integer, whose text holds only digits and a sign;
    ''' all four enquiry adapters are switched to the same enquiry.
    ''' </summary>
    Private Sub SetEnquiryFilter(ByVal EnquiryNo As Integer)
        sdaEnquiry.SelectCommand.CommandText = "SELECT * FROM tblEnquiry WHERE EnquiryNo=" & EnquiryNo & ""
        sdaEnquirySuiteSelection.SelectCommand.CommandText = "SELECT * FROM tblEnquiry_SuiteSelection WHERE EnquiryNo=" & EnquiryNo & ""
        sdaEnquirySuiteDeal.SelectCommand.CommandText = "SELECT * FROM tblEnquiry_SuiteDeal WHERE EnquiryNo=" & EnquiryNo & ""
        sdaEnquiryValueAdd.SelectCommand.CommandText = "SELECT * FROM tblEnquiry_ValueAdd WHERE EnquiryNo=" & EnquiryNo & ""
    End Sub

    Private Sub SetEnquiryFilter(ByVal CityCode As String)
        sdaEnquiry.SelectCommand.CommandText = "SELECT * FROM tblEnquiry WHERE CityCode=@CityCode"
        sdaEnquiry.SelectCommand.Parameters.Clear()
        sdaEnquiry.SelectCommand.Parameters.Add(New SqlParameter("@CityCode", If(CityCode, String.Empty)))
    End Sub
#End Region

#Region "GetGlobalEnquiryData"
    ''' <summary>
    ''' Runs sp_GlobalEnquirySearch with the criteria and start date, then renames the first result
    ''' set tblEnquiry to match other enquiry DataSets. A procedure that returns no result set makes
    ''' Tables(0) throw, which is logged and rethrown.
    ''' </summary>
    Public Function GetGlobalEnquiryData(ByVal Criteria As String, ByVal DateFrom As DateTime) As DataSet
        Dim myDS As New DataSet
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand
        Dim params As SqlParameter

        Try
            cmd = New SqlCommand(sp_GlobalEnquirySearch, SqlConnection1)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@Criteria", Criteria))
            params = New SqlParameter("@DateFrom", DateFrom)
            params.DbType = DbType.DateTime
            cmd.Parameters.Add(params)

            da = New SqlDataAdapter(cmd)
            da.Fill(myDS)

            myDS.Tables(0).TableName = tblEnquiry

            ' Leaves every row Unchanged, so passing this DataSet to an Update sends nothing.
            myDS.AcceptChanges()
            Return myDS
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw (ex)
        End Try
    End Function
#End Region


#Region "GetGlobalClientData"
    ''' <summary>
    ''' Same pattern as GetGlobalEnquiryData, using sp_GlobalClientSearch; the first result set is
    ''' named view_ClientContactDetails.
    ''' </summary>
    Public Function GetGlobalClientData(ByVal Criteria As String) As DataSet
        Dim myDS As New DataSet
        Dim da As SqlDataAdapter
        Dim cmd As SqlCommand

        Try
            cmd = New SqlCommand(sp_GlobalClientSearch, SqlConnection1)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@Criteria", Criteria))

            da = New SqlDataAdapter(cmd)
            da.Fill(myDS)

            myDS.Tables(0).TableName = "view_ClientContactDetails"

            myDS.AcceptChanges()
            Return myDS
        Catch ex As Exception
            LogErr(ex.ToString)
            Throw (ex)

        End Try

    End Function
#End Region

#Region "CreateEnquiryBook"
    ''' <summary>
    ''' Runs sp_CreateEnquiryBookFromEnquiry, then reloads the enquiry through GetEnquiryData so the
    ''' caller gets the rows as the procedure left them. The connection opened here stays open
    ''' through the reload, because Fill doesn't close a connection it didn't open, and Finally
    ''' closes it.
    ''' </summary>
    Public Function CreateEnquiryBook(ByVal EnquiryNo As Integer, ByVal username As String) As DataSet
        Dim cmd As New SqlCommand(sp_CreateEnquiryBookFromEnquiry, SqlConnection1)
        Dim param As SqlParameter
        Try
            param = New SqlParameter("@EnquiryNo", EnquiryNo)
            ' Sent as a 64-bit integer, unlike the Int32 used for EnquiryNo in DeleteEnquiryData.
            param.DbType = DbType.Int64
            cmd.Parameters.Add(param)

            cmd.Parameters.Add(New SqlParameter("@Username", username))

            cmd.CommandType = CommandType.StoredProcedure
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()

            Return GetEnquiryData(EnquiryNo)

        Catch ex As Exception
            LogErr(ex.ToString)
            Throw (ex)
        Finally
            If cmd.Connection.State Then
                cmd.Connection.Close()
            End If
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Fills the output of sp_GetSuiteStatusByCity as tblActiveSuiteView, then adds tblEnquiry with
    ''' the city's enquiries created between DateFrom and DateTo. The dates are used only for the
    ''' enquiry part, not passed to the procedure.
    ''' </summary>
    Public Function GetAllSuiteViewDataByCity(ByVal CityCode As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As DataSet
        Dim myCMD As New SqlCommand(sp_GetSuiteStatusByCity, SqlConnection1)
        Dim da As SqlDataAdapter

        ds = New DataSet
        myCMD.CommandType = CommandType.StoredProcedure
        myCMD.Parameters.Add(New SqlParameter("@CityCode", CityCode))

        da = New SqlDataAdapter(myCMD)
        da.Fill(ds)

        ds.Tables(0).TableName = "tblActiveSuiteView"

        'Fill From Enquiry
        Dim tmpDA As New SqlDataAdapter(GetEnquiryCmd(CityCode, DateFrom, DateTo))
        tmpDA.Fill(ds, tblEnquiry)

        Return ds

    End Function

    ''' <summary>
    ''' Same as the city version, except the enquiry part needs a city: the location's CityCode is
    ''' looked up first, and for an unknown location the enquiry query runs with String.Empty.
    ''' </summary>
    Public Function GetAllSuiteViewDataByLocation(ByVal LocationCode As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As DataSet
        Dim myCMD As New SqlCommand(sp_GetSuiteStatusByLocation, SqlConnection1)
        Dim da As SqlDataAdapter

        ds = New DataSet
        myCMD.CommandType = CommandType.StoredProcedure
        myCMD.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))

        da = New SqlDataAdapter(myCMD)
        da.Fill(ds)

        ds.Tables(0).TableName = "tblActiveSuiteView"

        'Fill From Enquiry
        Dim cityDA As New SqlDataAdapter(New SqlCommand("SELECT CityCode FROM tblLocation WHERE LocationCode=@LocationCode", SqlConnection1))
        cityDA.SelectCommand.Parameters.Add(New SqlParameter("@LocationCode", LocationCode))
        Dim cityDT As New DataTable
        cityDA.Fill(cityDT)
        Dim locCityCode As String = String.Empty
        If cityDT.Rows.Count > 0 Then locCityCode = Convert.ToString(cityDT.Rows(0)(0))
        Dim tmpDA As New SqlDataAdapter(GetEnquiryCmd(locCityCode, DateFrom, DateTo))
        tmpDA.Fill(ds, tblEnquiry)

        Return ds

    End Function

    ''' <summary>
    ''' Builds, without running it, a parameterised query for one city's enquiries. BETWEEN includes
    ''' both ends, so a DateTo at midnight keeps rows created exactly then but drops rows created
    ''' later that day.
    ''' </summary>
    Private Function GetEnquiryCmd(ByVal CityCode As String, ByVal DateFrom As DateTime, ByVal DateTo As DateTime) As SqlCommand
        Dim param As SqlParameter

        Dim sqlCmd As New SqlCommand("SELECT * FROM tblEnquiry WHERE CityCode=@CityCode AND ( DateCreated Between @DateFrom AND @DateTo)")
        param = New SqlParameter("@CityCode", CityCode)
        sqlCmd.Parameters.Add(param)
        param = New SqlParameter("@DateFrom", DateFrom)
        param.DbType = DbType.DateTime
        sqlCmd.Parameters.Add(param)
        param = New SqlParameter("@DateTo", DateTo)
        param.DbType = DbType.DateTime
        sqlCmd.Parameters.Add(param)
        sqlCmd.CommandType = CommandType.Text
        sqlCmd.Connection = Me.SqlConnection1

        Return sqlCmd
    End Function

#Region " GetOTIISEnquriyBaseData "
    ''' <summary>
    ''' Loads every lookup table into a new DataSet, then builds the location hierarchy relations.
    ''' The relations are added only after all fills, so fill order doesn't affect the constraint
    ''' checks.
    ''' </summary>
    Public Function GetOTIISEnquriyBaseData() As DataSet
        Dim myDS As New DataSet

        sdaCountry.Fill(myDS, tblCountry)
        sdaCity.Fill(myDS, tblCity)
        sdaLocation.Fill(myDS, tblLocation)
        sdaSite.Fill(myDS, tblSite)

        sdaEnquirySource.Fill(myDS, tblEnquirySource)
        sdaEnquiryStatus.Fill(myDS, tblEnquiryStatus)
        sdaEnquiryType.Fill(myDS, tblEnquiryType)
        sdaProposalItemType.Fill(myDS, tblProposalItemType)
        sdaOfficeMarket.Fill(myDS, tblOfficeMarket)
        sdaview_ProposalItemPrice.Fill(myDS, view_ProposalItemPrice)

        BuildBaseRelationship(myDS)

        ' Leaves the lookup rows with no pending changes.
        myDS.AcceptChanges()
        Return myDS
    End Function
#End Region

#End Region

#Region "Misc Functions"
#Region "BeginTransaction"
    ''' <summary>
    ''' Opens the shared connection if needed, starts one transaction on it, and binds that
    ''' transaction to the insert, update and delete commands of the four enquiry adapters only.
    ''' While the transaction is pending, any other command on SqlConnection1 without this
    ''' Transaction set throws, so other adapters must wait for commit or rollback.
    ''' </summary>
    Private Sub BeginTransaction()
        'Ensure that the connection is open before passing 
        'it to the Transaction
        If SqlConnection1.State <> ConnectionState.Open Then
            SqlConnection1.Open()
        End If

        'Begin a transaction.
        trans = SqlConnection1.BeginTransaction()

        'Set the Transaction enum for each data adapter
        sdaEnquiry.InsertCommand.Transaction = trans
        sdaEnquiry.UpdateCommand.Transaction = trans
        sdaEnquiry.DeleteCommand.Transaction = trans

        sdaEnquirySuiteSelection.InsertCommand.Transaction = trans
        sdaEnquirySuiteSelection.UpdateCommand.Transaction = trans
        sdaEnquirySuiteSelection.DeleteCommand.Transaction = trans

        sdaEnquirySuiteDeal.InsertCommand.Transaction = trans
        sdaEnquirySuiteDeal.UpdateCommand.Transaction = trans
        sdaEnquirySuiteDeal.DeleteCommand.Transaction = trans

        sdaEnquiryValueAdd.InsertCommand.Transaction = trans
        sdaEnquiryValueAdd.UpdateCommand.Transaction = trans
        sdaEnquiryValueAdd.DeleteCommand.Transaction = trans

    End Sub
#End Region

#Region "RollBackTransaction"
    ''' <summary>
    ''' Rolls back Trans. A SqlException during rollback is wrapped with e as its inner exception
    ''' when the connection still exists, and ignored when it is Nothing. After that, e is rethrown
    ''' unless ThrowOriginalException is False.
    ''' </summary>
    Friend Sub RollBackTransaction(ByVal Trans As SqlTransaction, ByVal e As Exception, Optional ByVal ThrowOriginalException As Boolean = True)
        'Attempt to roll back the Transaction. Without a valid SqlConnection, exceptions 
        'will be raised. Catch any exceptions that occur and handle them by raising a
        'new exception
        Try
            Trans.Rollback()
        Catch ex1 As SqlException
            If Not Trans.Connection Is Nothing Then
                'This is probably one of the most important exceptions to log. This could 
                'leave the database in a partially commited state and if the transaction is raising
                'this exception, then most likely the database has been left in this state.
                Throw New Exception("An exception of type " & ex1.GetType.ToString & _
                    " was encountered while attempting to roll back the transaction.", e)
            End If
        End Try

        If ThrowOriginalException Then
            Throw (e)
        End If

    End Sub
#End Region

#Region "LogErr"
    ''' <summary>
    ''' Shared pass-through, so both Shared and instance members here log the same way.
    ''' </summary>
    Public Shared Sub LogErr(ByVal Message As String)
        Globals.LogErr(Message)
    End Sub
#End Region

#End Region

End Class
