' Maps SQL Server type names, given as text, to a SqlDbType and a .NET type. A shared dictionary
' keyed by lower-case names is filled on the first call to either function. Names not in it fall
' back to VarChar and String.
Imports System.Collections.Generic

Public Class SqlType

    ''' <summary>
    ''' Pairs the provider type with the .NET type for one SQL type name.
    ''' </summary>
    Private Class TypeDesc
        Public SqlDb As SqlDbType
        Public Net As Type
        Public Sub New(ByVal SqlDb As SqlDbType, ByVal Net As Type)
            Me.SqlDb = SqlDb
            Me.Net = Net
        End Sub
    End Class

    Private Shared conv As New Dictionary(Of String, TypeDesc)

    ''' <summary>
    ''' Adding a key twice would throw, so this must run only once; the Count = 0 checks in both
    ''' lookups ensure that. Afterwards, a message box shows any key whose .NET type name did not
    ''' resolve.
    ''' </summary>
    Private Shared Sub FillDict()
        conv.Add("bigint", New TypeDesc(SqlDbType.BigInt, Type.GetType("System.Int64")))
        conv.Add("char", New TypeDesc(SqlDbType.Char, Type.GetType("System.String")))
        conv.Add("date", New TypeDesc(SqlDbType.Date, Type.GetType("System.DateTime")))
        conv.Add("datetime", New TypeDesc(SqlDbType.DateTime, Type.GetType("System.DateTime")))
        conv.Add("datetime2", New TypeDesc(SqlDbType.DateTime2, Type.GetType("System.DateTime")))
        conv.Add("datetimeoffset", New TypeDesc(SqlDbType.DateTimeOffset, Type.GetType("System.DateTime")))
        conv.Add("decimal", New TypeDesc(SqlDbType.Decimal, Type.GetType("System.Decimal")))
        conv.Add("float", New TypeDesc(SqlDbType.Float, Type.GetType("System.Double")))
        conv.Add("int", New TypeDesc(SqlDbType.Int, Type.GetType("System.Int32")))
        conv.Add("money", New TypeDesc(SqlDbType.Money, Type.GetType("System.Decimal")))
        conv.Add("nchar", New TypeDesc(SqlDbType.NChar, Type.GetType("System.String")))
        conv.Add("ntext", New TypeDesc(SqlDbType.NText, Type.GetType("System.String")))
        conv.Add("nvarchar", New TypeDesc(SqlDbType.NVarChar, Type.GetType("System.String")))
        conv.Add("real", New TypeDesc(SqlDbType.Real, Type.GetType("System.Double")))
        conv.Add("smalldatetime", New TypeDesc(SqlDbType.SmallDateTime, Type.GetType("System.DateTime")))
        conv.Add("smallint", New TypeDesc(SqlDbType.SmallInt, Type.GetType("System.Int16")))
        conv.Add("smallmoney", New TypeDesc(SqlDbType.SmallMoney, Type.GetType("System.Decimal")))
        conv.Add("text", New TypeDesc(SqlDbType.Text, Type.GetType("System.String")))
        conv.Add("time", New TypeDesc(SqlDbType.Time, Type.GetType("System.TimeSpan")))
        ' The [] suffix in the type name is how an array type is named for Type.GetType.
        conv.Add("timestamp", New TypeDesc(SqlDbType.Timestamp, Type.GetType("System.Byte[]")))
        conv.Add("tinyint", New TypeDesc(SqlDbType.TinyInt, Type.GetType("System.Int16")))
        conv.Add("uniqueidentifier", New TypeDesc(SqlDbType.UniqueIdentifier, Type.GetType("System.Guid")))
        conv.Add("varchar", New TypeDesc(SqlDbType.VarChar, Type.GetType("System.String")))
        conv.Add("xml", New TypeDesc(SqlDbType.Xml, Type.GetType("System.String")))

        For Each item In conv
            If item.Value.Net Is Nothing Then
                MsgBox(item.Key)
            End If
        Next
    End Sub

    Public Shared Function GetSqlDbType(ByVal sType As String) As SqlDbType
        GetSqlDbType = SqlDbType.VarChar

        ' Fills the dictionary on the first lookup, whichever function makes it.
        If conv.Count = 0 Then FillDict()

        ' Lower-casing makes the lookup case-insensitive, so "NVarChar" finds NVarChar. A name
        ' with a length, such as "nvarchar(50)", finds no key and keeps the VarChar default.
        Dim s = sType.ToLower
        If conv.ContainsKey(s) Then
            GetSqlDbType = conv(s).SqlDb
        End If
    End Function

    Public Shared Function GetNetType(ByVal sType As String) As Type
        GetNetType = Type.GetType("System.String")

        If conv.Count = 0 Then FillDict()

        ' Uses the same lookup as GetSqlDbType, so an unknown name yields String.
        Dim s = sType.ToLower
        If conv.ContainsKey(s) Then
            GetNetType = conv(s).Net
        End If
    End Function

End Class
