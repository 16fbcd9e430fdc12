Partial Class UASTSdsACT
    Partial Public Class RASCENKADataTable

    End Class

End Class
