Imports System.Data.SqlClient

Partial Public Class OTIISDB
    Inherits System.ComponentModel.Component

    Friend WithEvents SqlUpdateCommand193 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand193 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaSpaceMeasurement As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents sdaWorkStationPackage As System.Data.SqlClient.SqlDataAdapter

End Class
