' Holds one SqlConnection and a set of SqlDataAdapter fields, one per database table, plus
' SqlCommand fields for some of those tables, all declared WithEvents so Handles clauses can
' attach to them. Every constructor runs InitializeComponent and then SetUpConcurrencyResolution,
' in that order. The connection-string constructor also sets SqlConnection1.ConnectionString and
' _MyConnectionString between those two calls. Dispose releases the components container only on
' the disposing path, then always defers to the base Component.
Imports System.Data.SqlClient

Imports ElmeZo
Imports ValbeRel


Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region "Constructors and overrides"

    ''' <summary>
    ''' MyClass.New calls this class's parameterless constructor without virtual dispatch, so
    ''' designer setup and concurrency setup finish before the component registers itself.
    ''' Container.Add then lets the container dispose this component along with its other members,
    ''' and a Nothing container throws here.
    ''' </summary>
    Friend Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        'Required for Microsoft Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    ''' <summary>
    ''' Leaves the connection string as whatever InitializeComponent gives it, and does not assign
    ''' _MyConnectionString.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()
        'Set up concurrency resolutions for all tables
        SetUpConcurrencyResolution()
    End Sub
    ''' <summary>
    ''' Used when the caller supplies the database, for example a string naming a different server
    ''' than the designer default.
    ''' </summary>
    Public Sub New(ByVal ConnectionString As String)
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' SqlConnection1 has no initializer, so it holds Nothing until assigned; this line needs
        ' InitializeComponent to have run first.
        SqlConnection1.ConnectionString = ConnectionString
        ' Both copies hold the same string only at this point; later assigning one does not change
        ' the other.
        _MyConnectionString = ConnectionString
        'Set up concurrency resolutions for all tables
        SetUpConcurrencyResolution()
    End Sub

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed members are left
        ' alone and only the base cleanup runs.
        If disposing Then
            ' components stays Nothing when nothing was registered in it, so the check avoids a
            ' NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base Component always completes its own disposal.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' Single connection field for the component, replaced on ConnectionString assignment only
    ''' through the connection-string constructor.
    ''' </summary>
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection

#Region "Adapters (Multi purpose)"

#Region "Table adapters and commands for ActivityGroup"
    'ActivityGroup
    Friend WithEvents sdaActivityGroup As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The ActivityGroup adapter has the full select, insert, update and delete set, all carrying
    ''' suffix 2.
    ''' </summary>
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
#End Region

#Region "Table adapters and commands for City"
    'City
    Friend WithEvents sdaCity As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Company"
    'Company
    Friend WithEvents sdaCompany As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Currency"
    'Currency
    Friend WithEvents sdaCurrency As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for InvoiceGroup"
    'InvoiceGroup
    Friend WithEvents sdaInvoiceGroup As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for ItemMaster"
    'ItemMaster
    Friend WithEvents sdaItemMaster As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for ItemPrice"
    'ItemPrice
    Friend WithEvents sdaItemPrice As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Language"
    'Language
    Friend WithEvents sdaLanguage As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Location"
    'Location
    Friend WithEvents sdaLocation As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Site"
    'Site
    Friend WithEvents sdaSite As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for AvailableItem"
    'Available Item
    Friend WithEvents sdaAvailableItem As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' AvailableItem's four commands all carry suffix 6.
    ''' </summary>
    Friend WithEvents SqlSelectCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand6 As System.Data.SqlClient.SqlCommand
#End Region

#Region "Table adapters and commands for Extension"
    'Extension
    Friend WithEvents sdaExtension As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Suite"
    'Suite
    Friend WithEvents sdaSuite As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Tax"
    'Tax
    Friend WithEvents sdaTax As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for TaxRate"
    'TaxRate
    Friend WithEvents sdaTaxRate As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for TypeOfBusiness"
    'Type of business
    Friend WithEvents sdaTypeOfBusiness As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for EnquirySource"
    'Enquiry Source
    Friend WithEvents sdaEnquirySource As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Country"
    'Country
    Friend WithEvents sdaCountry As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for SiteType"
    'Site Type
    Friend WithEvents sdaSiteType As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for PeriodStatus"
    'Period Status
    Friend WithEvents sdaPeriodStatus As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Only a select command is declared for PeriodStatus.
    ''' </summary>
    Friend WithEvents SqlSelectCommand19 As System.Data.SqlClient.SqlCommand
#End Region

#Region "Table adapters and commands for ChargeType"
    'Charge Type
    Friend WithEvents sdaChargeType As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' ChargeType's four commands all carry suffix 20.
    ''' </summary>
    Friend WithEvents SqlSelectCommand20 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand20 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand20 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand20 As System.Data.SqlClient.SqlCommand
#End Region

#Region "Table adapters and commands for SecurityGroup"
    'Security Group
    Friend WithEvents sdaSecurityGroup As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for User"
    'User
    Friend WithEvents sdaUser As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for UserOnSite"
    'User On Site
    Friend WithEvents sdaUserOnSite As System.Data.SqlClient.SqlDataAdapter
#End Region

#End Region

#Region "Adapters (Client)"

#Region "Table adapters and commands for ClientType"
    'Client Type
    Friend WithEvents sdaClientType As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The select suffix 26 differs from the insert, update and delete suffix 24. Match these
    ''' commands to their table by adapter, not by number.
    ''' </summary>
    Friend WithEvents SqlSelectCommand26 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand24 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand24 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand24 As System.Data.SqlClient.SqlCommand
#End Region

#Region "Table adapters and commands for Client"
    ''' <summary>
    ''' Client adapter, declared here with no separate command fields.
    ''' </summary>
    Friend WithEvents sdaClient As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Contact"
    ''' <summary>
    ''' Contact adapter, declared here with no separate command fields.
    ''' </summary>
    Friend WithEvents sdaContact As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Address"
    'Address
    Friend WithEvents sdaAddress As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Enquiry"
    'enquiry
    Friend WithEvents sdaEnquiryType As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The Enquiry region also holds a select-only command, suffix 22, next to sdaEnquiryType.
    ''' </summary>
    Friend WithEvents SqlSelectCommand22 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The lease adapter sits in this region, and its command fields that follow use two suffixes,
    ''' 29 for select and 13 for the rest.
    ''' </summary>
    Friend WithEvents sdaLease As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand29 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand13 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand13 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The book adapter is declared here with no separate command fields.
    ''' </summary>
    Friend WithEvents sdaEnquiryBook As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The status adapter is declared here alongside a select-only command with suffix 21.
    ''' </summary>
    Friend WithEvents sdaEnquiryStatus As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand21 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The follow-up item adapter is declared here with no separate command fields.
    ''' </summary>
    Friend WithEvents sdaFollowUpItem As System.Data.SqlClient.SqlDataAdapter
#End Region

#Region "Table adapters and commands for Allocation"
    'Allocation
    Friend WithEvents sdaExtensionAllocation As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The ItemType adapter is declared in the Allocation region together with a select-only
    ''' command, suffix 36.
    ''' </summary>
    Friend WithEvents sdaItemType As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand36 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The recurring and virtual office allocation adapters are declared here with no separate
    ''' command fields.
    ''' </summary>
    Friend WithEvents sdaRecurringAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaVirtualOfficeAllocation As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaRecurringCharge As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The commands declared next to sdaRecurringCharge cover select, insert and update with suffix
    ''' 18, and no delete command is declared with them.
    ''' </summary>
    Friend WithEvents SqlSelectCommand18 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand18 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand18 As System.Data.SqlClient.SqlCommand
#End Region

#End Region

End Class
