' Holds one form's settings and its child scheme and user lists, and moves them to and from the
' database. GetList fills every scalar property from xls.Form_Select. SchemeList and UserList load
' their children on first read, keyed by Id. Save serializes both child lists to XML and picks
' insert or update by Id. It then writes the returned FormId back into Id, so a later Save updates
' the same row. Each database method catches its own exceptions and reports them through
' ErrorMessage.Show rather than throwing.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml.Serialization
Imports System.ComponentModel

Public Class XlsForm

#Region " Public properties: : From "

    Public Property Id() As Int32

    ''' <summary>
    ''' The getter falls back to a fixed default caption when the stored name is null or empty, so a
    ''' form always shows some text. Save reads this getter, so an unnamed form is stored under that
    ''' caption.
    ''' </summary>
    Public Property Name() As String
        Get
            If String.IsNullOrEmpty(_name) Then
                Return "Новая форма"
            Else
                Return _name
            End If
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property
    Private _name As String

    Public Property IsUnloadStartDate() As Boolean
    ''' <summary>
    ''' Held in local time on the object. Save sends it as UTC, and GetList turns the stored value
    ''' back with ToLocalTime.
    ''' </summary>
    Public Property UnloadStartDate() As DateTime
        Get
            ' Year 1 is the DateTime default, meaning the date was never set. The first read
            ' replaces it with the current local time and keeps that value, so later reads return
            ' the same moment.
            If _unloadStartDate.Year = 1 Then
                _unloadStartDate = Date.Now
            End If
            Return _unloadStartDate
        End Get
        Set(ByVal Value As DateTime)
            _unloadStartDate = Value
        End Set
    End Property
    Private _unloadStartDate As DateTime

    Public Property IsCreateNewScheme() As Boolean

    Public Property Period() As Int32
    Public Property TemplatePath() As String

    Public Property Description() As String
        Set(ByVal Value As String)
            _description = Value
        End Set
        Get
            Return _description
        End Get
    End Property
    Private _description As String

    Public Property ProcessorId() As Int32
        Set(ByVal Value As Int32)
            _processorId = Value
        End Set
        Get
            Return _processorId
        End Get
    End Property
    Private _processorId As Int32

    Public Property ResourceSchemeId() As Int32
        Set(ByVal Value As Int32)
            _resourceSchemeId = Value
        End Set
        Get
            Return _resourceSchemeId
        End Get
    End Property
    Private _resourceSchemeId As Int32

    Public Property TypeUnloading() As Int32
        Set(ByVal Value As Int32)
            _typeUnloading = Value
        End Set
        Get
            Return _typeUnloading
        End Get
    End Property
    Private _typeUnloading As Int32

    Public Property FulFormFolder() As String
        Set(ByVal Value As String)
            _fulFormFolder = Value
        End Set
        Get
            Return _fulFormFolder
        End Get
    End Property
    Private _fulFormFolder As String

#End Region

#Region " Public properties: From Child "

    ''' <summary>
    ''' Loads only when a resource scheme is set. With ResourceSchemeId 0 and nothing assigned, the
    ''' getter returns Nothing and queries again on the next read. Me._id is the backing field of
    ''' the auto-implemented Id property, so the list is fetched for the current Id.
    ''' </summary>
    Public Property UserList() As BindingList(Of XlsFormUser)
        Get

            If _userList Is Nothing And _resourceSchemeId <> 0 Then
                _userList = XlsFormUser.GetList(Me._id, Me._resourceSchemeId)
            End If
            Return _userList
        End Get
        Set(ByVal value As BindingList(Of XlsFormUser))
            _userList = value
        End Set
    End Property
    Private _userList As BindingList(Of XlsFormUser)

    ''' <summary>
    ''' Loaded once on first read and then cached. Both branches pass the current Id, so a form with
    ''' Id 0 gets the schemes stored under FormId 0. Assigning Nothing clears the cache, and the
    ''' next read queries again.
    ''' </summary>
    Public Property SchemeList() As BindingList(Of XlsFormScheme)
        Get

            If _schemeList Is Nothing Then
                If Me._id = 0 Then
                    _schemeList = XlsFormScheme.GetList(0)
                Else
                    _schemeList = XlsFormScheme.GetList(Me._id)
                End If

            End If
            Return _schemeList
        End Get
        Set(ByVal Value As BindingList(Of XlsFormScheme))
            _schemeList = Value
        End Set
    End Property
    Private _schemeList As BindingList(Of XlsFormScheme)

#End Region

#Region "Select"

    ''' <summary>
    ''' Returns the forms for the current ProcessorName. On any exception the error is shown and the
    ''' rows read before it are returned. Callers can therefore get a partial or empty list, but
    ''' never Nothing.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of XlsForm)
        Dim fl As BindingList(Of XlsForm) = New BindingList(Of XlsForm)()

        Try

            Dim cmd As New SqlCommand("xls.Form_Select ", db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("ProcessorName", ProcessorName)

            Dim reader As SqlDataReader = cmd.ExecuteReader()

            While reader.Read()
                Dim frm As New XlsForm
                frm.Id = CInt(reader("Id"))
                frm.Name = reader("Name").ToString()
                frm.IsUnloadStartDate = CBool(reader("IsUnloadStartDate"))
                frm.IsCreateNewScheme = CBool(reader("IsCreateNewScheme"))
                frm.Period = CInt(reader("Period"))
                frm.TemplatePath = reader("TemplatePath").ToString()
                frm.Description = reader("Description").ToString()
                frm.ResourceSchemeId = CInt(reader("ResourceSchemeId"))
                frm.ProcessorId = CInt(reader("ProcessorId"))
                frm.TypeUnloading = CInt(reader("TypeUnloading"))
                frm.FulFormFolder = reader("FulFormFolder").ToString()

                ' A NULL start date leaves the backing field at its default, so the first read of
                ' UnloadStartDate yields the current time.
                If Not IsDBNull(reader("UnloadStartDate")) Then
                    frm.UnloadStartDate = CDate(reader("UnloadStartDate")).ToLocalTime
                End If
                fl.Add(frm)
            End While

        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return fl
    End Function

    ''' <summary>
    ''' Fills only Id and Name, as for a selector. The first entry is a sentinel with Id -1 and a
    ''' fixed caption, and it is present even when the query fails.
    ''' </summary>
    Public Shared Function GetListbyProcessorId(ByVal processorId As Integer) As BindingList(Of XlsForm)
        Dim fl As BindingList(Of XlsForm) = New BindingList(Of XlsForm)()

        Try
            Dim cmd As New SqlCommand("SELECT Id, Name FROM xls.vForm WHERE processorId=@ProcessorId", db)
            cmd.CommandType = CommandType.Text
            cmd.Parameters.AddWithValue("ProcessorId", processorId)
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            Dim frm As XlsForm
            frm = New XlsForm
            frm.Id = -1
            frm.Name = "ВСЕ формы"
            fl.Add(frm)

            While reader.Read()
                frm = New XlsForm

                frm.Id = CInt(reader("Id"))
                frm.Name = reader("Name").ToString()
                fl.Add(frm)
            End While

        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return fl
    End Function

#End Region

#Region "Save"

    Public Function Save() As Boolean
        Try
            Dim xmlListScheme As New StringWriter()
            Dim xmlReaderListUsers As New StringWriter()

            Dim xmlSerializerScheme As New XmlSerializer(GetType(BindingList(Of XlsFormScheme)))
            Dim xmlSerializerUsers As New XmlSerializer(GetType(BindingList(Of XlsFormUser)))

            ' Reading SchemeList and UserList here triggers their lazy loads, so children the
            ' caller never touched are sent back as loaded.
            xmlSerializerScheme.Serialize(xmlListScheme, SchemeList)
            xmlSerializerUsers.Serialize(xmlReaderListUsers, UserList)

            ' Id above 0 means an existing row, while 0 or the -1 sentinel goes to Form_Insert.
            ' Example: a new form with Id 0 is inserted and FormId comes back as 15. Id becomes
            ' 15, and the next Save calls Form_Update.
            Dim commandTex As String = IIf(Id > 0, "xls.Form_Update", "xls.Form_Insert")
            Dim cmd As New SqlCommand(commandTex, db)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("Id", Id)
            cmd.Parameters.AddWithValue("Name", Name)
            cmd.Parameters.AddWithValue("IsUnloadStartDate", IsUnloadStartDate)
            cmd.Parameters.AddWithValue("UnloadStartDate", UnloadStartDate.ToUniversalTime)
            cmd.Parameters.AddWithValue("IsCreateNewScheme", IsCreateNewScheme)
            cmd.Parameters.AddWithValue("Period", Me.Period)
            cmd.Parameters.AddWithValue("TemplatePath", TemplatePath)
            cmd.Parameters.AddWithValue("Description", Description)
            cmd.Parameters.AddWithValue("ResourceSchemeId", ResourceSchemeId)
            cmd.Parameters.AddWithValue("ProcessorId", ProcessorId)
            cmd.Parameters.AddWithValue("TypeUnloading", TypeUnloading)
            cmd.Parameters.AddWithValue("FulFormFolder", FulFormFolder)

            cmd.Parameters.Add("SchemeList", SqlDbType.Xml).Value = xmlListScheme.ToString()
            cmd.Parameters.Add("UserList", SqlDbType.Xml).Value = xmlReaderListUsers.ToString()

            Dim formIdPar As New SqlParameter("FormId", SqlDbType.Int)
            formIdPar.Direction = ParameterDirection.Output
            cmd.Parameters.Add(formIdPar)

            ' The procedure reports its own failures through this output, not as an exception. A
            ' non-empty value is thrown below, so it takes the same path as a driver error: Save
            ' returns False and Id is left unchanged.
            Dim errMsg As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            errMsg.Direction = ParameterDirection.Output
            cmd.Parameters.Add(errMsg)

            cmd.ExecuteNonQuery()

            xmlListScheme.Close()
            xmlReaderListUsers.Close()

            If Not String.IsNullOrEmpty(errMsg.Value) Then
                Throw New Exception(errMsg.Value)
            End If

            ' Reached only when ErrorMessage is empty. FormId replaces Id after both an insert and
            ' an update.
            Id = CInt(formIdPar.Value)

            Return True

        Catch ex As Exception
            ErrorMessage.Show(ex)
            Return False
        End Try
    End Function

#End Region

#Region "Delete"


    ''' <summary>
    ''' Deletes the row by Id. The Sub has no result, so errors are shown to the user but not passed
    ''' back to the caller.
    ''' </summary>
    Public Sub Delete()
        Try
            Dim cmdForm As New SqlCommand("Xls.Form_Delete", db)
            cmdForm.CommandType = CommandType.StoredProcedure
            cmdForm.Parameters.AddWithValue("Id", Id)
            cmdForm.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

#End Region

End Class
