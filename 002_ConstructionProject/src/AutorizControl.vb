''' <summary>
''' Declares an empty friend class with no members or behavior.
''' </summary>
Friend Class AutorizControl

End Class
