''' <summary>
''' Codes the data-access library reads from the database as numbers.
''' </summary>
Public Class OTIISEnumerations

    ''' <summary>How a location charges for internet use (tblLocation.ChargeType).</summary>
    Public Enum ChargeType
        [Call] = 1
        Kb = 2
    End Enum

End Class
