' Declares an empty class with no members, visible only inside its assembly.
Namespace TurboRiscManager
Friend Class SendExceptionToDeveloper

End Class
End Namespace
