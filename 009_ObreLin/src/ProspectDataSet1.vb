Partial Public Class ProspectDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class view_ProspectDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

    End Class

End Class
