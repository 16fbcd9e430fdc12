' Stand-in for Microsoft.Office.Project.Server.Library.Filter (the server edition's shared
' library): a read filter that names a table, the fields to return and the criteria rows must
' meet, and writes itself as the XML string the PSI read methods take.
Imports System.Text
Imports System.Xml

Namespace Microsoft.Office.Project.Server.Library

    Public Class Filter

        Public Property FilterTableName As String

        Public ReadOnly Property Fields As New List(Of Field)

        Public Property Criteria As IOperator

        ''' <summary>
        ''' Writes the filter as XML: the table name, one element per field and the criteria
        ''' tree. Empty slots in an operator list are left out.
        ''' </summary>
        Public Function GetXml() As String
            Dim sb As New StringBuilder()
            Dim settings As New XmlWriterSettings With {.OmitXmlDeclaration = True}
            Using w = XmlWriter.Create(sb, settings)
                w.WriteStartElement("Filter")
                w.WriteAttributeString("filterTableName", If(FilterTableName, ""))
                w.WriteStartElement("Fields")
                For Each f In Fields
                    f.WriteTo(w)
                Next
                w.WriteEndElement()
                w.WriteStartElement("Criteria")
                If Criteria IsNot Nothing Then Criteria.WriteTo(w)
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
            Return sb.ToString()
        End Function

        Public Enum FieldOperationType
            Equal
        End Enum

        Public Enum LogicalOperationType
            [Or]
        End Enum

        Public Interface IOperator
            Sub WriteTo(w As XmlWriter)
        End Interface

        Public Class Field
            Public ReadOnly Property TableName As String
            Public ReadOnly Property FieldName As String

            Public Sub New(tableName As String, fieldName As String)
                Me.TableName = tableName
                Me.FieldName = fieldName
            End Sub

            Friend Sub WriteTo(w As XmlWriter)
                w.WriteStartElement("Field")
                w.WriteAttributeString("tableName", If(TableName, ""))
                w.WriteAttributeString("fieldName", If(FieldName, ""))
                w.WriteEndElement()
            End Sub
        End Class

        ''' <summary>
        ''' Compares one field with the given values.
        ''' </summary>
        Public Class FieldOperator
            Implements IOperator

            Public ReadOnly Property OperationType As FieldOperationType
            Public ReadOnly Property FieldName As String
            Public ReadOnly Property Values As Object()

            Public Sub New(operationType As FieldOperationType, fieldName As String, ParamArray values() As Object)
                Me.OperationType = operationType
                Me.FieldName = fieldName
                Me.Values = If(values, New Object() {})
            End Sub

            Public Sub WriteTo(w As XmlWriter) Implements IOperator.WriteTo
                w.WriteStartElement("FieldOperator")
                w.WriteAttributeString("fieldOperationType", OperationType.ToString())
                w.WriteAttributeString("fieldName", If(FieldName, ""))
                For Each v In Values
                    w.WriteElementString("Operand", Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                Next
                w.WriteEndElement()
            End Sub
        End Class

        ''' <summary>
        ''' Joins operators; Nothing entries are skipped.
        ''' </summary>
        Public Class LogicalOperator
            Implements IOperator

            Public ReadOnly Property OperationType As LogicalOperationType
            Public ReadOnly Property Operators As IOperator()

            Public Sub New(operationType As LogicalOperationType, ParamArray operators() As IOperator)
                Me.OperationType = operationType
                Me.Operators = If(operators, New IOperator() {})
            End Sub

            Public Sub WriteTo(w As XmlWriter) Implements IOperator.WriteTo
                w.WriteStartElement("LogicalOperator")
                w.WriteAttributeString("logicalOperationType", OperationType.ToString())
                For Each op In Operators
                    If op IsNot Nothing Then op.WriteTo(w)
                Next
                w.WriteEndElement()
            End Sub
        End Class
    End Class
End Namespace
