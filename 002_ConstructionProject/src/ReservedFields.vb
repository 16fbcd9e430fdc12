' Loads a table of reserved field mappings for tasks, assignments and resources from an XML
' resource chosen by UI language, and uses it to copy values between Project interop objects and
' server data rows. The first read of any table property runs Init, which fills the shared dataset
' and caches the reflected properties of the Task, Assignment and Resource types by name. Publish
' copies each mapped property into the row column named by the field's ServerName, and Load copies
' the other way. Edits to the tables can be written back to an XML file through Save.
Imports System.ComponentModel
Imports Microsoft.Office.Interop.MSProject

Friend Class ReservedFields

    Public Enum FieldObjType
        Task = 0
        Assn = 1
        Res = 2
        ''' <summary>
        ''' Count is not an object kind: it sets the size of the cache array and marks the upper
        ''' limit checked by the Fields property.
        ''' </summary>
        Count = 3
    End Enum

    Public Enum FieldTypes
        CostField = 0
        DateField = 1
        DurationField = 2
        FinishField = 3
        FlagField = 4
        NumberField = 5
        StartField = 6
        TextField = 7
        OutlineCodeField = 8
    End Enum

    Public Class FieldType
        Private _Name As String
        Private _Value As FieldTypes
        Sub New(name As String, value As FieldTypes)
            _Name = name
            _Value = value
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _Name
            End Get
        End Property

        ''' <summary>
        ''' Narrows the enum to Byte, which holds every FieldTypes value (0 to 8); the grid combo
        ''' column uses it as its ValueMember.
        ''' </summary>
        Public ReadOnly Property Id() As Byte
            Get
                Return _Value
            End Get
        End Property

        ''' <summary>
        ''' Builds a new list on each call, in enum order, with display names taken from localized
        ''' resources.
        ''' </summary>
        Public Shared Function GetList() As BindingList(Of FieldType)
            Dim list As New BindingList(Of FieldType)
            list.Add(New FieldType(My.Resources.strings.Fields_Cost, FieldTypes.CostField))
            list.Add(New FieldType(My.Resources.strings.Fields_Date, FieldTypes.DateField))
            list.Add(New FieldType(My.Resources.strings.Fields_Duration, FieldTypes.DurationField))
            list.Add(New FieldType(My.Resources.strings.Fields_Finish, FieldTypes.FinishField))
            list.Add(New FieldType(My.Resources.strings.Fields_Flag, FieldTypes.FlagField))
            list.Add(New FieldType(My.Resources.strings.Fields_Number, FieldTypes.NumberField))
            list.Add(New FieldType(My.Resources.strings.Fields_Start, FieldTypes.StartField))
            list.Add(New FieldType(My.Resources.strings.Fields_Text, FieldTypes.TextField))
            list.Add(New FieldType(My.Resources.strings.Fields_OutlineCode, FieldTypes.OutlineCodeField))
            Return list
        End Function
    End Class

    Private Shared _ds As New dsReservedFields


    Private Shared _TaskFields As dsReservedFields.TaskFieldsDataTable = Nothing
    Private Shared _AssnFields As dsReservedFields.AssnFieldsDataTable = Nothing
    Private Shared _ResFields As dsReservedFields.ResFieldsDataTable = Nothing

    ''' <summary>
    ''' A VB array bound is an upper index, so this holds four slots (0 to 3); Init fills only 0 to
    ''' 2.
    ''' </summary>
    Private Shared _fields(FieldObjType.Count) As DataTable
    Private Shared _taskPropertyes As New Dictionary(Of String, System.Reflection.PropertyInfo)
    Private Shared _assnPropertyes As New Dictionary(Of String, System.Reflection.PropertyInfo)
    Private Shared _resPropertyes As New Dictionary(Of String, System.Reflection.PropertyInfo)

    Friend Shared ReadOnly Property CISlocal() As String
        Get
            Dim result As String
            ' Maps the UI language to a resource suffix: "kk" or "be" gives "RU", "uk" gives "UA",
            ' and any other language, such as "de", gives "EN".
            Select Case System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName
                Case "uk" : result = "UA"
                Case "ru", "kk", "be" : result = "RU"
                Case Else : result = "EN"
            End Select
            Return result
        End Get
    End Property

    Public Shared ReadOnly Property TaskFields As dsReservedFields.TaskFieldsDataTable
        Get
            ' Init loads all three tables at once, so the first read of any table property also
            ' fills the other two tables and the property caches.
            If _TaskFields Is Nothing Then Init()
            Return _TaskFields
        End Get
    End Property

    Public Shared ReadOnly Property AssnFields As dsReservedFields.AssnFieldsDataTable
        Get
            If _AssnFields Is Nothing Then Init()
            Return _AssnFields
        End Get
    End Property

    Public Shared ReadOnly Property ResFields As dsReservedFields.ResFieldsDataTable
        Get
            If _ResFields Is Nothing Then Init()
            Return _ResFields
        End Get
    End Property

    Public Shared ReadOnly Property [Fields](FieldsType As FieldObjType) As DataTable
        Get
            ' Returns Nothing for any index outside 0 to 2, including Count itself (3).
            If FieldsType < 0 Or FieldsType >= FieldObjType.Count Then Return Nothing
            If _fields(FieldsType) Is Nothing Then Init()
            Return _fields(FieldsType)
        End Get
    End Property

    Private Shared Sub Init()
        Try
            Dim xml As String
            ' The same language mapping picks the default file name in Save, so a saved file
            ' matches the resource that was loaded.
            Select Case CISlocal
                Case "UA" : xml = My.Resources.ReservedFieldsUA
                Case "RU" : xml = My.Resources.ReservedFieldsRU
                Case Else : xml = My.Resources.ReservedFields
            End Select


            _ds.ReadXml(New IO.StringReader(xml))
            ' Marks the loaded rows as unchanged, so HasChanges in Save reports only later edits.
            _ds.AcceptChanges()

            _TaskFields = _ds.TaskFields
            _AssnFields = _ds.AssnFields
            _ResFields = _ds.ResFields

            _fields(FieldObjType.Task) = _TaskFields
            _fields(FieldObjType.Assn) = _AssnFields
            _fields(FieldObjType.Res) = _ResFields

            ' Keys are exact property names under the default case-sensitive comparer, so a
            ' field's Name in the XML must match the interop property name exactly, or Publish and
            ' Load skip it.
            For Each pi In GetType(Task).GetProperties()
                _taskPropertyes.Add(pi.Name, pi)
            Next

            For Each pi In GetType(Assignment).GetProperties()
                _assnPropertyes.Add(pi.Name, pi)
            Next

            For Each pi In GetType(Resource).GetProperties()
                _resPropertyes.Add(pi.Name, pi)
            Next
        Catch ex As Exception
            ' Errors are reported instead of thrown, so after a failure the table properties can
            ' still return Nothing.
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    Public Shared Sub Save()
        ' Without edits since loading, no dialog is shown and nothing is written.
        If _ds.HasChanges Then
            Using dlg As New SaveFileDialog
            dlg.Title = My.Resources.messages.SaveChanges
            Select Case CISlocal
                Case "UA" : dlg.FileName = "ReservedFieldsUA.xml"
                Case "RU" : dlg.FileName = "ReservedFieldsRU.xml"
                Case Else : dlg.FileName = "ReservedFields.xml"
            End Select
            dlg.Filter = "*.xml|*.xml"
            If dlg.ShowDialog = DialogResult.OK Then
                ' Writes the whole dataset, all three tables, to the chosen file.
                _ds.WriteXml(dlg.FileName)
            End If
            End Using
        End If
    End Sub


    Public Shared Sub Publish(local As Task, server As DataRow)
        ' Reading TaskFields runs Init first if needed, which also fills _taskPropertyes before
        ' the lookup below.
        For Each fld In TaskFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _taskPropertyes.ContainsKey(fld.Name) Then pinfo = _taskPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    ' Each field is copied on its own. If one field fails, for example because the
                    ' row has no ServerName column or the value cannot be converted, that field is
                    ' left unchanged and the loop continues.
                    server(fld.ServerName) = pinfo.GetValue(local)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Public Shared Sub Publish(local As Assignment, server As DataRow)
        ' Same steps as the Task overload, using the assignment table and properties.
        For Each fld In AssnFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _assnPropertyes.ContainsKey(fld.Name) Then pinfo = _assnPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    server(fld.ServerName) = pinfo.GetValue(local)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Public Shared Sub Publish(local As Resource, server As DataRow)
        ' Same steps as the Task overload, using the resource table and properties.
        For Each fld In ResFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _resPropertyes.ContainsKey(fld.Name) Then pinfo = _resPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    server(fld.ServerName) = pinfo.GetValue(local)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reverse of Publish: each mapped property of the local object is set from the row column
    ''' named by ServerName.
    ''' </summary>
    Public Shared Sub Load(local As Task, server As DataRow)
        For Each fld In TaskFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _taskPropertyes.ContainsKey(fld.Name) Then pinfo = _taskPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    ' Failures, such as a read-only property or a value of the wrong type, are
                    ' ignored for that field alone.
                    pinfo.SetValue(local, server(fld.ServerName))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Public Shared Sub Load(local As Assignment, server As DataRow)
        ' Same steps as the Task overload of Load, using the assignment table and properties.
        For Each fld In AssnFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _assnPropertyes.ContainsKey(fld.Name) Then pinfo = _assnPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    pinfo.SetValue(local, server(fld.ServerName))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    Public Shared Sub Load(local As Resource, server As DataRow)
        ' Same steps as the Task overload of Load, using the resource table and properties.
        For Each fld In ResFields
            Dim pinfo As Reflection.PropertyInfo = Nothing
            If _resPropertyes.ContainsKey(fld.Name) Then pinfo = _resPropertyes(fld.Name)
            If pinfo IsNot Nothing Then
                Try
                    pinfo.SetValue(local, server(fld.ServerName))
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub
End Class
