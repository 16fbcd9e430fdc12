Partial Friend Class PPInterop
End Class
