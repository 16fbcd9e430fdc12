Partial Class dsReservedFields
End Class
