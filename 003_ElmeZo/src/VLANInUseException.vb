''' <summary>
''' Reports that a VLAN number at a location is already in use. The constructor takes VLAN before
''' LocationCode, the reverse of the suite exception's site-then-number order. It builds Message
''' once with vbCrLf breaks. For example, VLAN "100" at "X1" yields "VLAN No: 100 at X1 is currently
''' in use…".
''' </summary>
Public Class VLANInUseException
    Inherits Exception
    Private _LocationCode As String
    Private _VLAN As String
    Private _Message As String

    Public ReadOnly Property LocationCode() As String
        Get
            Return _LocationCode
        End Get
    End Property

    Public ReadOnly Property VLAN() As String
        Get
            Return _VLAN
        End Get
    End Property

    Public Overrides ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    Sub New(ByVal VLAN As String, ByVal LocationCode As String)
        Me._VLAN = VLAN
        Me._LocationCode = LocationCode
        Me._Message = "VLAN No: " & VLAN & " at " & LocationCode & " is currently in use and not available. " & vbCrLf & _
        "It might have been taken by other users. " & vbCrLf & _
        "Please refresh your data and try another VLAN No"
    End Sub
End Class
