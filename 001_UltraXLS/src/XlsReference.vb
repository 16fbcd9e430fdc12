' Builds value/display pairs for lookup lists from one column of a view, with a blank entry placed
' first.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class XlsReference

#Region " Public constants "

    ''' <summary>
    ''' These strings match the Value and Display property names, for use as ValueMember and
    ''' DisplayMember when the list is bound to a control.
    ''' </summary>
    Public Const ValueMember As String = "Value"
    Public Const DisplayMember As String = "Display"

#End Region

#Region " Public properties "

    Property Value() As String = String.Empty
    Property Display() As String = String.Empty

#End Region

#Region " Public methods "

    Public Shared Function GetItemsList(ByVal view As String, ByVal field As String) As BindingList(Of XlsReference)
        Dim list As BindingList(Of XlsReference) = New BindingList(Of XlsReference)

        ' add empty item

        list.Add(Empty())

        ' add items from the specified view

        Try
            ' view and field go in as bracketed identifiers, with each closing bracket doubled.
            ' For example, view Cities and field Name give select [Name] Item from app.[Cities].
            ' The alias Item is the column the loop reads, and each value fills both Value and
            ' Display.
            Dim commText As String = String.Format("select [{1}] Item from app.[{0}]", view.Replace("]", "]]"), field.Replace("]", "]]"))
            Dim cmd As New SqlCommand(commText, db)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            While reader.Read()
                Dim xls As New XlsReference()
                Dim item As String = reader("Item").ToString()

                xls.Value = item
                xls.Display = item
                list.Add(xls)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return list
    End Function

    ''' <summary>
    ''' Both properties default to String.Empty, so this yields the blank first entry.
    ''' </summary>
    Public Shared Function Empty() As XlsReference
        Return New XlsReference
    End Function

#End Region

End Class
