' Lazily supplies the component's connection settings and makes the active-suite adapter's update
' detect concurrent edits. The connection string is read from application settings once and
' cached, and a single connection is built from it and reused. The update setup must run after the
' adapter's update command exists.
Imports System.Data.SqlClient
Imports System.Exception
Imports System.Configuration

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

#End Region

#Region " Connection "

    Private _MyConnectionString As String

    Private _MyConnection As SqlConnection

    Private ReadOnly Property MyConnectionString() As String
        Get
            ' A missing setting leaves the cache Nothing, so the lookup repeats on every call.
            If _MyConnectionString Is Nothing Then
                _MyConnectionString = ConfigurationManager.AppSettings("ConnectionString")
            End If
            Return _MyConnectionString
        End Get
    End Property

    Private ReadOnly Property MyConnection() As SqlConnection
        Get
            ' One connection per component instance, shared by all callers, who must open and
            ' close it themselves.
            If _MyConnection Is Nothing Then
                _MyConnection = New SqlConnection(MyConnectionString)
            End If
            Return _MyConnection
        End Get
    End Property

#End Region

#Region "tblActiveSuite"

    Friend Const tblActiveSuite As String = "tblActiveSuite"

    Friend Const colClientID As String = "ClientID"

#End Region


#Region " tblActiveSuite update command style fix "
    Private Sub SetUpConcurrencyResolution()
        ' A row matches only while ReviewCount still equals the loaded value; if another writer
        ' changed it, zero rows are affected and the adapter reports a concurrency conflict. The
        ' trailing SELECT reloads the saved row.
        sdaActiveSuite.UpdateCommand.CommandText = _
    "UPDATE tblActiveSuite " & _
        "SET SuiteNo = @SuiteNo, " & _
            "SiteID = @SiteID, " & _
            "ClientID = @ClientID, " & _
            "Createdby = @Createdby, " & _
            "DateCreated = @DateCreated, " & _
            "DateToReview = @DateToReview, " & _
            "ReviewCount = @ReviewCount " & _
    "WHERE (SiteID = @Original_SiteID) " & _
    "AND (SuiteNo = @Original_SuiteNo) " & _
    "AND (ReviewCount=@Original_ReviewCount); " & _
    "SELECT SuiteNo, " & _
         "SiteID, " & _
         "ClientID, " & _
         "RefNo, " & _
         "Createdby, " & _
         "DateCreated, " & _
         "DateToReview, " & _
         "ReviewCount " & _
    "FROM tblActiveSuite " & _
    "WHERE (SiteID = @SiteID) " & _
    "AND (SuiteNo = @SuiteNo)"

        sdaActiveSuite.UpdateCommand.Parameters.Add( _
            New SqlParameter("@Original_ClientID", SqlDbType.VarChar, 20, _
            ParameterDirection.Input, False, CType(0, Byte), CType(0, _
            Byte), OTIISDB.colClientID, DataRowVersion.Original, Nothing))
        ' Binds the original ReviewCount, not the edited one, for the WHERE comparison.
        sdaActiveSuite.UpdateCommand.Parameters.Add( _
            New SqlParameter("@Original_ReviewCount", SqlDbType.Int, 4, _
            ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), _
            "ReviewCount", DataRowVersion.Original, Nothing))
    End Sub
#End Region

End Class
