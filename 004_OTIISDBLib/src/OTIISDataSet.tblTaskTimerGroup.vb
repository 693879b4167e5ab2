Partial Class OTIISDataSet
    Partial Class tblTaskTimerGroupDataTable

    End Class

End Class
