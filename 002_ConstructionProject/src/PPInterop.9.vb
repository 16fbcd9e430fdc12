Partial Friend Module PPInterop
End Module
