' Extends the resource-kind record with its list of scales and stores both in one call by sending
' the scales as an XML parameter. Scale pairs each scale with a resource-kind code and loads its
' PmScaleRascenka entries lazily on first access. ArpsResourceType turns the resource type names
' of Smeta.ARPSScheme into an indexed list.
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization
Imports System.IO
Imports UltraXLS.CommonMisc

Public Class ResourceKind
    Inherits PmResourceKind
    Private _scaleList As BindingList(Of Scale)
    <CmdParamIgnore>
    Public Property ScaleList() As BindingList(Of Scale)
        Get
            ' Built on first read, with one Scale per entry of PmScale.GetList, each stamped with
            ' this kind's Code at that moment; assigning Nothing makes the next read rebuild the
            ' list.
            If _scaleList Is Nothing Then
                _scaleList = New BindingList(Of Scale)
                Dim list As BindingList(Of PmScale) = PmScale.GetList()
                For Each item In list
                    _scaleList.Add(New Scale(Code, item))
                Next
            End If
            Return _scaleList
        End Get
        Set(value As BindingList(Of Scale))
            _scaleList = value
        End Set
    End Property
    Function Save(isNew As Boolean, Optional ByVal oldCode As String = "") As Boolean
        Try
            Dim cmdName As String = IIf(isNew, "pm.ResourceKind_Insert", "pm.ResourceKind_Update")
            Dim cmd As New SqlClient.SqlCommand(cmdName, db)
            cmd.CommandType = CommandType.StoredProcedure
            DbOperation.SetCmdParam(Me, cmd)
            ' XmlSerializer reads every public read/write property of each Scale, including
            ' RascenkaList, so any scale whose rates are not yet loaded fetches them here before
            ' the XML text is sent as the ScaleList parameter.
            Dim stringWriter As New StringWriter()
            Dim s As New XmlSerializer(GetType(BindingList(Of Scale)))
            s.Serialize(stringWriter, ScaleList)
            cmd.Parameters.Add("ScaleList", SqlDbType.Xml).Value = stringWriter.ToString()
            Dim param1 As SqlClient.SqlParameter = New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            param1.Direction = ParameterDirection.Output
            cmd.Parameters.Add(param1)
            If Not isNew Then
                cmd.Parameters.AddWithValue("OldCode", oldCode)
            End If
            cmd.ExecuteNonQuery()
            If Not param1 Is Nothing AndAlso Not IsDBNull(param1.Value) Then
                MessageBox.Show(param1.Value, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch e As Exception
            Return False
        End Try
        Return True
    End Function
End Class
<Serializable()>
Public Class Scale
    Inherits PmScale
    Private _resourceKind As String
    Public Property ResourceKind() As String
        Get
            Return _resourceKind
        End Get
        Set(value As String)
            _resourceKind = value
        End Set
    End Property
    Private _rascenkaList As BindingList(Of PmScaleRascenka)
    Public Property RascenkaList() As BindingList(Of PmScaleRascenka)
        Get
            If _rascenkaList Is Nothing Then
                _rascenkaList = PmScaleRascenka.GetList(ResourceKind, Code)
            End If
            Return _rascenkaList
        End Get
        Set(value As BindingList(Of PmScaleRascenka))
            _rascenkaList = value
        End Set
    End Property
    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor, which the two-argument constructor
    ''' below would otherwise take away.
    ''' </summary>
    Sub New()

    End Sub
    ''' <summary>
    ''' Copies only Code and Name from the given scale, so other PmScale members stay at their
    ''' defaults.
    ''' </summary>
    Sub New(resKind As String, scaleItem As PmScale)
        ResourceKind = resKind
        Code = scaleItem.Code
        Name = scaleItem.Name
    End Sub
End Class
Public Class ArpsResourceType
    Public Property Id As Integer
    Public Property Name As String
    Public Shared Function GetList() As BindingList(Of ArpsResourceType)
        Dim list As New BindingList(Of ArpsResourceType)
        Dim typNames = Smeta.ARPSScheme.Resource.TypeNames
        ' Id is the position in TypeNames and null names become empty strings, so names {"Labour",
        ' Nothing} give (0, "Labour") and (1, "").
        For i = 0 To typNames.Count - 1
            list.Add(New ArpsResourceType() With {.Id = i, .Name = IIf(typNames(i) Is Nothing, "", typNames(i))})
        Next
        Return list
    End Function
End Class
