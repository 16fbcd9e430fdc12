' Maps a user-defined spreadsheet scheme to rows in the xls schema of a SQL Server database. It
' also builds the T-SQL scripts that expose a metadata table through a view with triggers, a
' master-element procedure, settings rows and filter functions. The loaders run a stored procedure
' or query on the shared CommonMisc.db connection and turn each row into an instance through
' ReaderToClass. Save and Delete write back through stored procedures; Save sends the field list
' as XML and takes the Id from an output parameter. The Generation functions only build strings,
' take object names from SchemeNames, and put a separator comment line between statements that
' must run as separate batches. Data-access failures are shown through ErrorMessage.Show and not
' rethrown, so callers get an empty or partial result instead of an exception.
Option Strict Off

Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.IO

''' <summary>
''' Option Strict Off lets the code assign reader columns, IIf results and parameter values without
''' casts, so a failed conversion shows up only at run time.
''' </summary>
Public Class XlsScheme

    ''' <summary> Ид. </summary>
    Public Property Id As Integer
    ''' <summary> Ид. таблицы. </summary>
    Public Property TableId As Integer
    ''' <summary> Ид. книги. </summary>
    Public Property BookId As Integer
    ''' <summary> Ид. листа. </summary>
    Public Property SheetId As Integer
    ''' <summary> Наименование. </summary>
    Public Property SchemeName As String
    ''' <summary> Ид. поля-ключ. </summary>
    Public Property KeyFieldId As Integer
    ''' <summary> Класс. </summary>
    Public Property SchemeClass As String
    ''' <summary> Класс для chb. </summary>
    Public Property CompositeClass As String

    ''' <summary>
    ''' Nothing when the scheme has no parent. GetChild finds a child by sending this scheme's Id as
    ''' the parent id, and ReaderToClass leaves this Nothing for a DBNull column.
    ''' </summary>
    Public Property ParentSchemeId As Integer?
    ''' <summary>
    ''' Filled by ReaderToClass only when not DBNull. Save sends it only when Id is 0, so the update
    ''' call never carries it.
    ''' </summary>
    Public Property SettingId As Integer

    ''' <summary>
    ''' Loaded through ToString, so a DBNull column becomes an empty string rather than Nothing.
    ''' </summary>
    Public Property SettingPostfix As String

    ''' <summary>[КОНСТРУКТОР]</summary>
    Public Sub New()
    End Sub

    Public Sub New(name As String)
        ' Assigns the auto-property's backing field; VB names are case-insensitive, so this is the
        ' same field SchemeName reads.
        _schemeName = name
    End Sub

    ''' <summary>
    ''' Loads every scheme the stored procedure returns, in its order. On any failure the error is
    ''' shown and the rows read so far are returned, so an empty list can mean either no schemes or
    ''' an error.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of XlsScheme)
        Dim list = New BindingList(Of XlsScheme)
        Try
            Dim cmd = New SqlCommand("xls.UserScheme_SelectAll", CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            Dim reader = cmd.ExecuteReader

            While reader.Read
                list.Add(ReaderToClass(reader))
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return list
    End Function

    Public Shared Function GetList(schemeClass) As BindingList(Of XlsScheme)
        Dim list = New BindingList(Of XlsScheme)
        Try
            Dim sql As String = "SELECT * FROM xls.vUserScheme xus WHERE xus.SchemeClass = @SchemeClass"
            Dim cmd = New SqlCommand(sql, CommonMisc.db) With {.CommandType = CommandType.Text}
            cmd.Parameters.AddWithValue("SchemeClass", Convert.ToString(schemeClass))
            Dim reader = cmd.ExecuteReader

            While reader.Read
                list.Add(ReaderToClass(reader))
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Returns the schemes the reference procedure yields for one table field, each mapped through
    ''' ReaderToClass; on error the message is shown and the partial list is returned.
    ''' </summary>
    Public Shared Function GetReferenceList(tableFieldId As Integer) As BindingList(Of XlsScheme)
        Dim list = New BindingList(Of XlsScheme)
        Try
            Dim cmd = New SqlCommand("xls.UserScheme_SelectReference", CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("TableFielId", tableFieldId)
            Dim reader = cmd.ExecuteReader

            While reader.Read
                list.Add(ReaderToClass(reader))
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return list
    End Function

    ''' <summary>
    ''' Sends this scheme's Id as ParentSchemeId. Each row read overwrites child, so with several
    ''' rows the last one is returned; with none, or on error, the result is a new empty scheme
    ''' whose Id is 0.
    ''' </summary>
    Public Function GetChild() As XlsScheme
        Dim child As XlsScheme = New XlsScheme
        Try
            Dim cmd = New SqlCommand("xls.UserScheme_SelectChild", CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("ParentSchemeId", Id)
            Dim reader = cmd.ExecuteReader

            While reader.Read
                child = ReaderToClass(reader)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return child
    End Function

    ''' <summary>
    ''' Serializes fieldList with XmlSerializer into one XML string bound to FieldList, so the
    ''' procedure receives the scheme row and all its fields in a single call.
    ''' </summary>
    Public Sub Save(fieldList As BindingList(Of XlsSchemeFields), keyFieldName As String)
        Try
            Dim xwriter As New StringWriter
            Dim xser = New XmlSerializer(GetType(BindingList(Of XlsSchemeFields)))
            xser.Serialize(xwriter, fieldList)
            ' An Id above 0 selects the update procedure; 0 or below selects insert. Both get the
            ' same parameters except SettingId.
            Dim command As String = IIf(Id > 0, "xls.UserScheme_Update", "xls.UserScheme_Insert")

            Dim cmd As New SqlCommand(command, CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("Id", Id)
            cmd.Parameters.AddWithValue("TableId", TableId)
            cmd.Parameters.AddWithValue("SchemeName", SchemeName)
            cmd.Parameters.AddWithValue("BookId", BookId)
            cmd.Parameters.AddWithValue("SheetId", SheetId)
            cmd.Parameters.AddWithValue("KeyFieldName", keyFieldName)
            cmd.Parameters.AddWithValue("SchemeClass", SchemeClass)
            cmd.Parameters.AddWithValue("CompositeClass", CompositeClass)
            cmd.Parameters.AddWithValue("ParentSchemeId", ParentSchemeId)
            cmd.Parameters.AddWithValue("SettingPostfix", SettingPostfix)

            Dim par = cmd.Parameters.Add("FieldList", SqlDbType.Xml)
            par.Value = xwriter.ToString

            ' SettingId is added only when Id is exactly 0, the insert case for a new scheme.
            If Id = 0 Then
                cmd.Parameters.AddWithValue("SettingId", SettingId)
            End If

            ' Output parameter read back after the call, so a new scheme with Id 0 takes the key
            ' the database assigned.
            Dim parm As New SqlParameter("SchemeId", SqlDbType.Int)
            parm.Direction = ParameterDirection.Output
            cmd.Parameters.Add(parm)

            cmd.ExecuteNonQuery()
            xwriter.Close()
            ' Reached only after ExecuteNonQuery succeeds; if the call throws, Id keeps its old
            ' value and the error is only shown.
            Id = parm.Value
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the procedure runs and leaves its ErrorMessage output empty. A
    ''' non-empty message is shown in a box titled with the project name and gives False; exceptions
    ''' are shown and also give False.
    ''' </summary>
    Public Function Delete() As Boolean
        Try
            Dim cmd = New SqlCommand("xls.UserScheme_Delete", CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("Id", Id)
            Dim par As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            par.Direction = ParameterDirection.Output
            cmd.Parameters.Add(par)
            cmd.ExecuteNonQuery()

            If Not String.IsNullOrEmpty(par.Value) Then
                MessageBox.Show(par.Value, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            Return True
        Catch ex As Exception
            ErrorMessage.Show(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a drop-and-create script for the scheme's view over [app].[table.ViewName]. The
    ''' select list starts with system columns, each tagged with the system-field comment, then the
    ''' scheme fields aliased to their own names, then DateTS for a time-scale scheme.
    ''' </summary>
    Public Shared Function GenerationView(table As XlsMetadataTable, viewName As String, tableFieldList As BindingList(Of XlsMetadataFields), fieldList As BindingList(Of XlsSchemeFields), Optional isTimeScale As Boolean = False) As String
        Dim s As String = "    "
        Dim comment As String = " -- Системное поле, не удалять"

        ' From here on viewName is the full name from SchemeNames, used in the existence check,
        ' DROP and CREATE; the FROM clause still uses the table's own view name.
        viewName = SchemeNames.GetViewName(table.ViewName, viewName)
        Dim script As String = String.Format("IF EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'{0}') AND type in (N'V')){1}", viewName, vbCrLf)
        ' The separator comment follows DROP VIEW because CREATE VIEW must be the first statement
        ' in its batch.
        script += String.Format("DROP VIEW {0}{1}{2}{1}{1}", viewName, vbCrLf, "--Разделитель скриптов.")

        script += String.Format("CREATE VIEW {0}{1}AS{1}", viewName, vbCrLf)
        script += String.Format("{0}SELECT{1}", s, vbCrLf)

        Dim selectFields As String = ""

        ' Outline columns are added only for a parent-child table whose scheme has exactly one
        ' field named Code; with zero or duplicate Code fields they are skipped.
        If fieldList.Where(Function(q) q.FieldName = "Code").Count = 1 And table.IsParentChild Then
            ' The first entry gets a leading space and every later one a leading comma. With s as
            ' four spaces, the lines read "        OutlineCode -- ..." and then "
            ' ,OrderOutline -- ...".
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), "OutlineCode", comment, vbCrLf)
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), "OrderOutline", comment, vbCrLf)
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), "OutlineLevel", comment, vbCrLf)
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), "Parent", comment, vbCrLf)
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), "Summary", comment, vbCrLf)
        End If

        ' Adds the table's Res field when its id is above 0 and the scheme does not already list
        ' it, so the column is not selected twice. Single throws if tableFieldList has no entry or
        ' several with that Id, and the exception reaches the caller because this method has no
        ' Try.
        If table.ResFieldId > 0 And Not fieldList.Any(Function(q) q.FieldId = table.ResFieldId) Then
            Dim resField As String = tableFieldList.Single(Function(q) q.Id = table.ResFieldId).Field
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), resField, comment, vbCrLf)
        End If

        ' Same rule for the Respons field, added after the Res field.
        If table.ResponsFieldId > 0 And Not fieldList.Any(Function(q) q.FieldId = table.ResponsFieldId) Then
            Dim respField As String = tableFieldList.Single(Function(q) q.Id = table.ResponsFieldId).Field
            selectFields = String.Format("{0}{1}{1}{2}{3}{4}{5}", selectFields, s, IIf(selectFields = "", " ", ","), respField, comment, vbCrLf)
        End If

        ' Each scheme field is selected as [Name] AS 'Name', so the view keeps the column names
        ' unchanged.
        For Each f In fieldList
            selectFields = String.Format("{0}{1}{1}{2}", selectFields, s, IIf(selectFields = "", " ", ","))
            selectFields += String.Format("[{0}] AS '{1}'{2}", f.FieldName, f.FieldName, vbCrLf)
        Next

        ' Time-scale views also expose DateTS, which the generated update trigger uses as a second
        ' match column.
        If isTimeScale Then
            selectFields = String.Format("{0}{1}{1}{2}", selectFields, s, IIf(selectFields = "", " ", ","))
            selectFields += String.Format("[{0}] AS '{1}'{2}", "DateTS", "DateTS", vbCrLf)
        End If

        script += selectFields
        script += String.Format("{0}FROM [app].[{1}]", s, table.ViewName)

        Return script
    End Function

    ''' <summary>
    ''' Builds three INSTEAD OF triggers (insert, update and delete) on the generated view,
    ''' separated by the separator comment. No DROP is emitted, so CREATE TRIGGER fails if a trigger
    ''' of the same name already exists.
    ''' </summary>
    Public Shared Function GenerationTrigger(table As XlsMetadataTable, fieldList As BindingList(Of XlsSchemeFields), viewName As String, keyFieldName As String, Optional isTimeScale As Boolean = False) As String
        viewName = SchemeNames.GetViewName(table.ViewName, viewName)

        ' Drops the last character of the view name and appends a suffix that ends in ']'. For a
        ' bracketed name such as [xls].[vA], this gives [xls].[vA_TrigInsert].
        Dim cropViewName As String = viewName.Substring(0, viewName.Length - 1)
        Dim trigInsertName As String = String.Format("{0}{1}", cropViewName, "_TrigInsert]")
        Dim trigUpdateName As String = String.Format("{0}{1}", cropViewName, "_TrigUpdate]")
        Dim trigDeleteName As String = String.Format("{0}{1}", cropViewName, "_TrigDelete]")

        Dim s As String = "    "
        Dim selectFields As String = ""

        ' The SET list mirrors GenerationView: outline columns under the same Code and
        ' parent-child rule, then scheme fields, then DateTS. Each entry is written as
        ' [X]=INSERTED.[X], with the same first-space, later-comma pattern and three levels of
        ' indentation.
        If fieldList.Where(Function(q) q.FieldName = "Code").Count = 1 And table.IsParentChild Then
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "OutlineCode", vbCrLf)
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "OrderOutline", vbCrLf)
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "OutlineLevel", vbCrLf)
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "Parent", vbCrLf)
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "Summary", vbCrLf)
        End If

        For Each f In fieldList
            ' The key field is left out of SET because it is the join column in the WHERE clause;
            ' with key Code and fields Code and Name, only [Name]=INSERTED.[Name] is emitted.
            If f.FieldName <> keyFieldName Then
                selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), f.FieldName, vbCrLf)
            End If
        Next

        If isTimeScale Then
            selectFields = String.Format("{0}{1}{1}{1}{2}[{3}]=INSERTED.[{3}]{4}", selectFields, s, IIf(selectFields = "", " ", ","), "DateTS", vbCrLf)
        End If

        'INSERT
        Dim trigInsert As String = String.Format("CREATE TRIGGER {0}{1}", trigInsertName, vbCrLf)
        trigInsert += String.Format("ON {0}{1}", viewName, vbCrLf)
        trigInsert += String.Format("INSTEAD OF INSERT{0}AS{0}", vbCrLf)
        trigInsert += String.Format("BEGIN{0}", vbCrLf)
        ' The count check skips the body when no rows were affected. The nested INSERT targets the
        ' same view, and SQL Server does not re-fire an INSTEAD OF trigger for a statement issued
        ' inside it, so the rows go on to the base table.
        trigInsert += String.Format("{0}IF (SELECT count(*) FROM INSERTED)>0{1}", s, vbCrLf)
        trigInsert += String.Format("{0}BEGIN{1}", s, vbCrLf)
        trigInsert += String.Format("{0}{0}INSERT INTO {1}{2}", s, viewName, vbCrLf)
        trigInsert += String.Format("{0}{0}SELECT * FROM INSERTED{1}", s, vbCrLf)
        trigInsert += String.Format("{0}END{1}", s, vbCrLf)
        trigInsert += String.Format("END{0}{1}{0}{0}", vbCrLf, "--Разделитель скриптов.")

        'UPDATE
        trigInsert += String.Format("CREATE TRIGGER {0}{1}", trigUpdateName, vbCrLf)
        trigInsert += String.Format("ON {0}{1}", viewName, vbCrLf)
        trigInsert += String.Format("INSTEAD OF UPDATE{0}AS{0}", vbCrLf)
        trigInsert += String.Format("BEGIN{0}", vbCrLf)
        trigInsert += String.Format("{0}IF (SELECT count(*) FROM INSERTED)>0{1}", s, vbCrLf)
        trigInsert += String.Format("{0}BEGIN{1}", s, vbCrLf)
        trigInsert += String.Format("{0}{0}UPDATE {1} SET{2}", s, viewName, vbCrLf)
        trigInsert += selectFields
        trigInsert += String.Format("{0}{0}FROM INSERTED{1}", s, vbCrLf)
        trigInsert += String.Format("{0}{0}WHERE{1}", s, vbCrLf)
        ' Rows are matched on the key field; for time-scale schemes DateTS is added to the match,
        ' so each update touches only the row with the same key and date.
        trigInsert += String.Format("{0}{0}{0}{0} INSERTED.[{1}]={3}.[{1}]{2}", s, keyFieldName, vbCrLf, viewName)

        If isTimeScale Then
            trigInsert += String.Format("{0}{0}{0}{0} AND INSERTED.[{1}]={3}.[{1}]{2}", s, "DateTS", vbCrLf, viewName)
        End If

        trigInsert += String.Format("{0}END{1}", s, vbCrLf)
        trigInsert += String.Format("END{0}{1}{0}{0}", vbCrLf, "--Разделитель скриптов.")

        'DELETE
        trigInsert += String.Format("CREATE TRIGGER {0}{1}", trigDeleteName, vbCrLf)
        trigInsert += String.Format("ON {0}{1}", viewName, vbCrLf)
        trigInsert += String.Format("INSTEAD OF DELETE{0}AS{0}", vbCrLf)
        trigInsert += String.Format("BEGIN{0}", vbCrLf)
        ' Removes the view rows whose key matches a row in DELETED, using the same key column as
        ' the update trigger.
        trigInsert += String.Format("{0}IF (SELECT count(*) FROM DELETED)>0{1}", s, vbCrLf)
        trigInsert += String.Format("{0}BEGIN{1}", s, vbCrLf)
        trigInsert += String.Format("{0}{0}DELETE {1}{2}", s, viewName, vbCrLf)
        trigInsert += String.Format("{0}{0}FROM DELETED{1}", s, vbCrLf)
        trigInsert += String.Format("{0}{0}WHERE DELETED.[{1}]={3}.[{1}]{2}", s, keyFieldName, vbCrLf, viewName)
        ' The script ends without a trailing separator or newline.
        trigInsert += String.Format("{0}END{1}END", s, vbCrLf)

        Return trigInsert
    End Function

    ''' <summary>
    ''' Builds a drop-and-create script for the master-element procedure, whose name SchemeNames
    ''' derives from the table name alone. Each alias packs the field name and its width as
    ''' Name$Width; for example, a field Name of width 120 becomes [Name] AS 'Name$120'.
    ''' </summary>
    Public Shared Function GenerationMasterProc(tableName As String, viewName As String, fieldList As BindingList(Of XlsSchemeFields)) As String
        Dim procName As String = SchemeNames.GetMasterProcName(tableName)
        Dim s As String = "    "
        viewName = SchemeNames.GetViewName(tableName, viewName)
        Dim script As String = String.Format("IF OBJECT_ID(N'{0}', N'P') IS NOT NULL{1}", procName, vbCrLf)
        script += String.Format("DROP PROCEDURE {0}{1}{2}{1}{1}", procName, vbCrLf, "--Разделитель скриптов.")

        script += String.Format("CREATE PROCEDURE {0}{1}AS{1}", procName, vbCrLf)
        script += String.Format("BEGIN{0}", vbCrLf)
        script += String.Format("{0}SELECT{1}", s, vbCrLf)

        Dim selectFields As String = ""

        For Each field In fieldList
            selectFields = String.Format("{0}{1}{1}{2}", selectFields, s, IIf(selectFields = "", " ", ","))
            selectFields += String.Format("[{0}] AS '{1}${2}'{3}", field.FieldName, field.FieldName, field.Width, vbCrLf)
        Next

        script += selectFields
        script += String.Format("{0}FROM {1}{2}", s, viewName, vbCrLf)

        script += String.Format("END{0}", vbCrLf)
        Return script
    End Function

    ''' <summary>
    ''' Returns an INSERT that records the master procedure name for a settings id in
    ''' xls.vSettingsMD. For example, settingsId 7 gives VALUES (7,'procedure name') spread over
    ''' several lines. The name comes from GetMasterProcName, so it matches what
    ''' GenerationMasterProc creates for the same table.
    ''' </summary>
    Public Shared Function GenerationInsertSettingsMD(settingsId As Integer, tableName As String) As String
        Dim procName As String = SchemeNames.GetMasterProcName(tableName)
        Dim script As String = String.Format("INSERT INTO xls.vSettingsMD ( {0}", vbCrLf)
        script += String.Format("{0}SettingId {1}", "    ", vbCrLf)
        script += String.Format("{0},SelectMasterElemProc {1})", "    ", vbCrLf)
        script += String.Format("VALUES ({0}", vbCrLf)
        script += String.Format("{0}{1}{2}", "    ", settingsId, vbCrLf)
        script += String.Format("{0},'{1}')", "    ", procName)

        Return script
    End Function

    ''' <summary>
    ''' Update counterpart of the insert script: points the existing settings row for settingsId at
    ''' the same master procedure name.
    ''' </summary>
    Public Shared Function GenerationUpdateSettingsMD(settingsId As Integer, tableName As String) As String
        Dim procName As String = SchemeNames.GetMasterProcName(tableName)
        Dim script As String = String.Format("UPDATE xls.vSettingsMD SET {0}", vbCrLf)
        script += String.Format("{0}SelectMasterElemProc = '{1}'{2}", "    ", procName, vbCrLf)
        script += String.Format("WHERE SettingId ={0}", settingsId)
        Return script
    End Function

    ''' <summary>
    ''' Builds a drop-and-create script for a table-valued function that returns the OutlineCode
    ''' values the current user may see. With no resFieldName it returns every outline code of the
    ''' view. For a flat table it keeps rows whose resFieldName equals the user's name from
    ''' xls.vSqlUser; for a parent-child table it walks the rows with a cursor.
    ''' </summary>
    Public Shared Function GenerationFunction(resFieldName As String, tableName As String, viewName As String, isParentChild As Boolean) As String

        Dim funcName As String = SchemeNames.GetFunctionName(tableName, viewName)
        ' Kept before tableName is replaced by the view name, for the separator lookup below.
        Dim rawTableName As String = tableName
        tableName = SchemeNames.GetViewName(tableName, viewName)
        Dim s As String = String.Format("IF OBJECT_ID(N'{0}', N'TF') IS NOT NULL{1}", funcName, vbCrLf)
        s += String.Format("DROP FUNCTION {0}{1}{2}{1}{1}", funcName, vbCrLf, "--Разделитель скриптов.")

        s += String.Format("CREATE FUNCTION {0} (){1}", funcName, vbCrLf)
        s += String.Format("RETURNS @t TABLE (OutlineCode NVARCHAR(MAX)){0}", vbCrLf)
        s += String.Format("AS{0}", vbCrLf)
        s += String.Format("BEGIN{0}", vbCrLf)

        If String.IsNullOrEmpty(resFieldName) Then
            s += String.Format("{0}INSERT INTO @t (OutlineCode){1}", "  ", vbCrLf)
            s += String.Format("{0}SELECT OutlineCode FROM {1}{2}", "  ", tableName, vbCrLf)
        Else
            ' The cursor pass keeps a row when the user owns it, when it is a summary with a
            ' descendant the user owns, or when it lies under a summary the user owns. While that
            ' summary's descendants are read, @summaryOutlineCode holds its code plus the
            ' separator.
            If isParentChild Then
                s += String.Format("{0}DECLARE @outlineCode NVARCHAR(MAX){1}", "  ", vbCrLf)
                ' The separator is read from xls.vMetadata_Table.OutlineCode, matched on the raw
                ' table name, not on the name GetViewName returns.
                s += String.Format("{0}DECLARE @separator NVARCHAR(MAX) = (SELECT xmt.OutlineCode FROM xls.vMetadata_Table xmt WHERE xmt.ViewName = '{1}'){2}", "  ", rawTableName, vbCrLf)
                s += String.Format("{0}DECLARE @res NVARCHAR(MAX){1}", "  ", vbCrLf)
                s += String.Format("{0}DECLARE @summary BIT{1}", "  ", vbCrLf)
                s += String.Format("{0}DECLARE @summaryOutlineCode NVARCHAR(MAX)=''{1}", "  ", vbCrLf)
                s += String.Format("{0}DECLARE @user NVARCHAR(MAX){1}", "  ", vbCrLf)
                s += String.Format("{0}SELECT @user= xu.Name FROM xls.vSqlUser xu WHERE xu.Login = SUSER_SNAME(){1}", "  ", vbCrLf)
                s += String.Format("{0}DECLARE Task_Cursor CURSOR FOR{1}", "  ", vbCrLf)
                s += String.Format("{0}SELECT{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}OutlineCode,{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{1},{2}", "  ", resFieldName, vbCrLf)
                s += String.Format("{0}{0}Summary{1}", "  ", vbCrLf)
                s += String.Format("{0}FROM {1}{2}", "  ", tableName, vbCrLf)
                s += String.Format("{0}OPEN Task_Cursor;{1}", "  ", vbCrLf)
                s += String.Format("{0}FETCH NEXT FROM Task_Cursor INTO @outlineCode, @res, @summary{1}", "  ", vbCrLf)
                s += String.Format("{0}WHILE @@FETCH_STATUS = 0{1}", "  ", vbCrLf)
                s += String.Format("{0}BEGIN{1}", "  ", vbCrLf)
                ' Trace with separator '.': an owned summary '1' sets the prefix to '1.'; '1.2'
                ' starts with it (CHARINDEX = 1) and is kept; '2' does not, so the prefix is
                ' cleared.
                s += String.Format("{0}{0}IF LEN(@summaryOutlineCode)>0{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}BEGIN{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}IF (SELECT CHARINDEX(@summaryOutlineCode, @outlineCode))=1{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}INSERT INTO @t (OutlineCode) VALUES (@outlineCode);{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}ELSE{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}SET @summaryOutlineCode = ''{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}END{1}", "  ", vbCrLf)
                ' A separate IF rather than ELSE, so a row that has just cleared the prefix is
                ' then judged on its own; in the trace, '2' is still kept if the user owns it.
                s += String.Format("{0}{0}IF LEN(@summaryOutlineCode)=0{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}BEGIN{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}IF @summary = 1 AND @res = @user{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}BEGIN{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}SET @summaryOutlineCode = @outlineCode+@separator{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}INSERT INTO @t (OutlineCode) VALUES (@outlineCode);{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}END{1}", "  ", vbCrLf)
                ' A summary owned by someone else is kept only if a row beneath it, found by
                ' outline prefix, belongs to the user, so the path down to the user's rows stays
                ' visible.
                s += String.Format("{0}{0}{0}ELSE IF @summary = 1 AND @res<>@user AND{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}EXISTS (SELECT * FROM {1}{2}", "  ", tableName, vbCrLf)
                s += String.Format("{0}{0}{0}{0}{0}{0}{0}WHERE{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}{0}{0}{0}{1} =  @user AND{2}", "  ", resFieldName, vbCrLf)
                s += String.Format("{0}{0}{0}{0}{0}{0}{0}OutlineCode LIKE @outlineCode+@separator+'%'){1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}BEGIN{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}INSERT INTO @t (OutlineCode) VALUES (@outlineCode);{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}END{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}ELSE IF @res = @user{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}{0}{0}INSERT INTO @t (OutlineCode) VALUES (@outlineCode);{1}", "  ", vbCrLf)
                s += String.Format("{0}{0}END{1}", "  ", vbCrLf)
                s += String.Format("{0}FETCH NEXT FROM Task_Cursor INTO @outlineCode, @res, @summary{1}", "  ", vbCrLf)
                s += String.Format("{0}END;{1}", "  ", vbCrLf)
                s += String.Format("{0}CLOSE Task_Cursor;{1}", "  ", vbCrLf)
                s += String.Format("{0}DEALLOCATE Task_Cursor;{1}", "  ", vbCrLf)
            Else
                ' Flat tables have no hierarchy, so the filter compares resFieldName with the
                ' current login's user name directly.
                s += String.Format("{0}INSERT INTO @t (OutlineCode){1}", "  ", vbCrLf)
                s += String.Format("{0}SELECT OutlineCode FROM {1}{2}", "  ", tableName, vbCrLf)
                s += String.Format("{0}WHERE {1} = (SELECT xu.Name FROM xls.vSqlUser xu WHERE xu.Login = SUSER_SNAME()){2}", "  ", resFieldName, vbCrLf)
            End If
        End If

        s += String.Format("{0}RETURN{1}", "  ", vbCrLf)
        s += String.Format("{0}END{1}", "  ", vbCrLf)
        Return s
    End Function

    ''' <summary>
    ''' Builds a function for a time-scale table that returns the Code values of mainViewName the
    ''' user may see. When the main filter field is OutlineCode, it takes the allowed outline codes
    ''' from the main scheme's function, mainFuncName. Any other filter field is compared with the
    ''' current user's name.
    ''' </summary>
    Public Shared Function GenerationFunctionTs(tableName As String, viewName As String, mainFuncName As String, mainViewName As String, mainFilterField As String) As String
        Dim funcName As String = SchemeNames.GetFunctionName(tableName, viewName)
        Dim s As String = String.Format("IF OBJECT_ID(N'{0}', N'TF') IS NOT NULL{1}", funcName, vbCrLf)
        s += String.Format("DROP FUNCTION {0}{1}{2}{1}{1}", funcName, vbCrLf, "--Разделитель скриптов.")

        s += String.Format("CREATE FUNCTION {0} (){1}", funcName, vbCrLf)
        s += String.Format("RETURNS @t TABLE (Code NVARCHAR(MAX)){0}", vbCrLf)
        s += String.Format("AS{0}", vbCrLf)
        s += String.Format("BEGIN{0}", vbCrLf)
        s += String.Format("{0}INSERT INTO @t (Code){1}", "  ", vbCrLf)
        s += String.Format("{0}SELECT r.Code FROM {1} AS r WHERE {2}", "  ", mainViewName, vbCrLf)

        If mainFilterField = "OutlineCode" Then
            s += String.Format("{0}r.OutlineCode IN (SELECT * FROM  {1}()){2}", "  ", mainFuncName, vbCrLf)
        Else
            s += String.Format("{0}r.{1} = (SELECT xu.Name FROM xls.vSqlUser xu WHERE xu.Login = SUSER_SNAME()){2}", "  ", mainFilterField, vbCrLf)
        End If

        s += String.Format("{0}RETURN{1}", "  ", vbCrLf)
        s += String.Format("{0}END{1}", "  ", vbCrLf)
        Return s
    End Function

    ''' <summary>
    ''' Maps one reader row, and the row must contain every column named here or the indexer throws.
    ''' Text columns use ToString, which turns DBNull into an empty string. KeyFieldId, SettingId
    ''' and ParentSchemeId keep their defaults of 0, 0 and Nothing when DBNull, while Id, TableId,
    ''' BookId and SheetId are converted without null checks.
    ''' </summary>
    Public Shared Function ReaderToClass(reader As SqlDataReader) As XlsScheme
        Dim scheme As XlsScheme = New XlsScheme

        scheme.Id = reader("Id")
        scheme.TableId = reader("TableId")
        scheme.BookId = reader("BookId")
        scheme.SheetId = reader("SheetId")
        scheme.SchemeName = reader("SchemeName").ToString
        scheme.SchemeClass = reader("SchemeClass").ToString
        scheme.CompositeClass = reader("CompositeClass").ToString
        scheme.SettingPostfix = reader("SettingPostfix").ToString

        If Not IsDBNull(reader("KeyFieldId")) Then
            scheme.KeyFieldId = reader("KeyFieldId")
        End If

        If Not IsDBNull(reader("SettingId")) Then
            scheme.SettingId = reader("SettingId")
        End If

        If Not IsDBNull(reader("ParentSchemeId")) Then
            scheme.ParentSchemeId = reader("ParentSchemeId")
        End If

        Return scheme
    End Function
End Class
