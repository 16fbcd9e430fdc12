Imports System.Globalization
Imports Microsoft.Office.Interop
Module MLsupport
    Private ListOfCultures As New List(Of CultureInfo) From {
        New CultureInfo("ru-RU"),
        Culture("ua-UK"),
        Culture("en-EN")
    }

    ' Windows makes up a culture for a name it does not know, Mono refuses it: its language's or the invariant culture finds the same resources.
    Private Function Culture(name As String) As CultureInfo
        For Each n In {name, name.Split("-"c)(0)}
            Try
                Return New CultureInfo(n)
            Catch ex As CultureNotFoundException
            End Try
        Next
        Return CultureInfo.InvariantCulture
    End Function

    ReadOnly Property Cultures As List(Of CultureInfo)
        Get
            Return ListOfCultures
        End Get
    End Property

    ''' <summary>
    ''' If the fixed marker is rejected, tries each culture's localized "Payment" in list order and
    ''' keeps the first one accepted. If all fail, Text29 stays unchanged.
    ''' </summary>
    Friend Sub SetPaymentTaskType(payTask As MSProject.Task)
        Try
            payTask.Text29 = DALREBEX_Constants.Text29_Payment
        Catch ex As Exception
            For Each cult In ListOfCultures
                Try
                    payTask.Text29 = My.Resources.DALREBEXLoc_strings.ResourceManager.GetString("Payment", cult)
                    Exit For
                Catch exx As Exception
                End Try
            Next
        End Try
    End Sub

End Module
