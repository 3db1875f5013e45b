Partial Class databaseDataSet
    Partial Public Class PraticheDataTable

    End Class

End Class
