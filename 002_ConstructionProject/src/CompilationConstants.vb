' Builds a string of this class's public field values, each preceded by a space, e.g. " 1 2" or "
' A=1 B=2" when names are included. An exception stops the loop and returns what was gathered so
' far.
Imports System.Reflection


Public Class CompilationConstants

    Private Shared Function ListPropValues(ByVal withName As Boolean) As String
        Dim s As String = ""

        Try
            For Each fld As FieldInfo In GetType(CompilationConstants).GetFields()
                s = s + " " & IIf(withName, fld.Name + "=", "").ToString() & fld.GetValue(Nothing).ToString()
            Next
        Catch ex As Exception

        End Try

        Return s
    End Function


    Public Shared Function ListValues() As String
        Return ListPropValues(False)
    End Function

    Public Shared Function ListProps() As String
        Return ListPropValues(True)
    End Function

End Class
