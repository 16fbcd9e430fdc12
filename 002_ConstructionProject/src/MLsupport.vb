Imports System.Globalization
Imports Microsoft.Office.Interop
Module MLsupport
    Private ListOfCultures As New List(Of CultureInfo) From {
        New CultureInfo("ru-RU"),
        New CultureInfo("ua-UK"),
        New CultureInfo("en-EN")
    }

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
