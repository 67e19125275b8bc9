Partial Class PCBDDataSet

    Partial Class OPERARIDataTable

    End Class

End Class
