' Declares a block of ADO.NET command and data adapter fields for the OTIISDB component, each
' typed against System.Data.SqlClient. Nothing here creates, configures or opens them. A field
' stays Nothing until some code assigns it, and using it before then raises a
' NullReferenceException. Because the class is Partial, these fields join every other Partial
' declaration of OTIISDB in one type, so each field name must be unique across all of them. Option
' Strict On rejects implicit narrowing conversions and late binding in this file, and Option
' Explicit On requires every variable to be declared.
Option Explicit On
Option Strict On
Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these fields directly, not just this
    ''' class. With WithEvents, any method whose Handles clause names the field is attached to the
    ''' object the field holds. Assigning a new object detaches those handlers from the old instance
    ''' and attaches them to the new one.
    ''' </summary>
    Friend WithEvents SqlCommand61 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand62 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand63 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Adapter fields follow runs of four command fields in declaration order, but that order alone
    ''' does not tie a command to an adapter. The pairing is whatever the adapter's SelectCommand,
    ''' InsertCommand, UpdateCommand and DeleteCommand properties are set to.
    ''' </summary>
    Friend WithEvents sdaTaxTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand48 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand49 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand50 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand51 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClosedTaxTransaction As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand64 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand65 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand66 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand67 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaISOCountry As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand68 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand69 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand70 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand71 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaState As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand72 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand73 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand74 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand75 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClientCreditCardToken As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand76 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand77 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand78 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand79 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaNonPCICountry As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand80 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand81 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand82 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand83 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaProspectEnquirySource As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand84 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand85 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand86 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand87 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaProspectEnquirySourceDetail As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand88 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand89 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand90 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand91 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaCreditNoteJournal As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand92 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand93 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand94 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand95 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaTenancyAgreementSigned As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand96 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand97 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand98 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand99 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaOfficeClientSeller As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand100 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand101 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand102 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand103 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaVCLSContact As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' These command fields use descriptive names instead of the numbered SqlCommand pattern.
    ''' Renaming any field breaks every Handles clause and reference that uses the old name.
    ''' </summary>
    Friend WithEvents SqlSelectCommandWorkStationPackage As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommandWorkStationPackage As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommandWorkStationPackage As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommandWorkStationPackage As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommandClientBenefit As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommandClientBenefit As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommandClientBenefit As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommandClientBenefit As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaClientBenefit As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Numbering of the SqlCommand-style fields is not contiguous here: it jumps from 103 to 219
    ''' and then 125. The numbers therefore carry no ordering or grouping meaning and cannot show
    ''' which adapter a command belongs to.
    ''' </summary>
    Friend WithEvents SqlSelectCommand219 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand125 As System.Data.SqlClient.SqlCommand
#End Region

End Class
