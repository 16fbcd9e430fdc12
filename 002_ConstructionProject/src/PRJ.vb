Partial Class PRJ
    Partial Class TasksDataTable

    End Class

End Class
