Partial Class dsSmetaSS
    Partial Class Chapter_GetBySmetaIdDataTable

    End Class

    Partial Class Coeff_GetByParentDataTable

    End Class

End Class
