''' <summary>Fixed values of the business rules.</summary>
Public Module Constants

    ''' <summary>Security groups whose admins are power admins / IT admins (tblSecurityGroup.GroupName).</summary>
    Public Const POWERADMINGROUP As String = "Power Admin"
    Public Const ITADMINGROUP As String = "IT Admin"

    ''' <summary>Minutes of one task-timer unit.</summary>
    Public Const TASKUNITMINUTES As Integer = 15

End Module
