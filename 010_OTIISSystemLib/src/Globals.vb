''' <summary>Values shared by the whole client.</summary>
Public Module Globals

    ''' <summary>The time on the O.T.I.I.S database server.</summary>
    Public ReadOnly Property OTIISServerTime() As Date
        Get
            Return OTIISSystem.ServerTime
        End Get
    End Property

End Module
