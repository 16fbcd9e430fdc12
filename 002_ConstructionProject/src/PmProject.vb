' Represents one project record with its location and scale codes, numbered text, number and date
' fields, and four nullable saved dates, and exchanges it with the database through stored
' procedures. GetByCode builds a fresh instance from the first matching row. Save writes the
' instance back together with the current user's id and a publish time, and Delete runs a clearing
' procedure for the project's Code. Save depends on DBSynch.GetCurrUserSrvData returning at least
' one row.
Imports System.Data
Imports System.Data.SqlClient
Imports UltraXLS.CommonMisc

<Serializable()>
Public Class PmProject
    Public Property FilePath() As String
    Public Property SObjectId() As Integer
    Public Property Name() As String
    Public Property Code() As String
    Public Property Location() As String
    ''' <summary>
    ''' Tagged CmdParamIgnore, as is ScaleName, while Location and Scale hold the codes without that
    ''' tag.
    ''' </summary>
    <CmdParamIgnore>
    Public Property LocationName() As String
    Public Property Scale() As String
    <CmdParamIgnore>
    Public Property ScaleName() As String
    Public Property SiteNo As Integer = 0
    Public Property CipherNo As Integer = 0
    Public Property Direction As String = String.Empty
    Public Property Type As String = String.Empty
    Public Property Text1 As String = String.Empty
    Public Property Text2 As String = String.Empty
    Public Property Text3 As String = String.Empty
    Public Property Text4 As String = String.Empty
    Public Property Text5 As String = String.Empty
    Public Property Number1 As Double = 0
    Public Property Number2 As Double = 0
    Public Property Number3 As Double = 0
    Public Property Number4 As Double = 0
    Public Property Number5 As Double = 0
    ''' <summary>
    ''' Date fields default to the moment the object is constructed, so a project for which
    ''' GetByCode finds no row still reports current dates here.
    ''' </summary>
    Public Property Date1 As Date = Date.Now
    Public Property Date2 As Date = Date.Now
    Public Property Date3 As Date = Date.Now
    Public Property Date4 As Date = Date.Now
    Public Property Date5 As Date = Date.Now
    Public Property BS0savedDate() As Date? = Nothing
    Public Property BS1savedDate() As Date? = Nothing
    Public Property BS2savedDate() As Date? = Nothing
    Public Property BS3savedDate() As Date? = Nothing
    Public Property Status() As String = String.Empty
    ''' <summary>
    ''' Unlike PmLocation.GetByCode, this returns a new object, and with no matching row the caller
    ''' gets a default-valued project rather than Nothing.
    ''' </summary>
    Shared Function GetByCode(ByVal projectCode As String) As PmProject
        Dim record As New PmProject
        Dim Cmd As New SqlClient.SqlCommand("pm.Project_SelectByCode", db)
        Cmd.CommandType = Data.CommandType.StoredProcedure
        Cmd.Parameters.AddWithValue("Code", projectCode)
        Dim dr = Cmd.ExecuteReader
        While dr.Read
            DbOperation.SetProperty(record, dr)
            Exit While
        End While
        Return record
    End Function

    Function Save(isNew As Boolean, Optional ByVal oldCode As String = "") As Boolean
        Try
            Dim cmdName As String = IIf(isNew, "pm.Project_Insert", "pm.Project_EeditorUpdate")
            Dim cmd As New SqlClient.SqlCommand(cmdName, db)
            cmd.CommandType = Data.CommandType.StoredProcedure

            DbOperation.SetCmdParam(Me, cmd)

            Dim usrRec = DBSynch.GetCurrUserSrvData
            ' A missing or empty user row ends Save with False before any command runs and without
            ' showing a message.
            If usrRec Is Nothing OrElse usrRec.Rows.Count = 0 Then Return False
            ' OwnerID comes from the id column of the first user row, and LastPublish is stamped
            ' with the local time of this call.
            cmd.Parameters.AddWithValue("OwnerID", usrRec.Rows(0).Item("id"))
            cmd.Parameters.AddWithValue("LastPublish", Date.Now)

            Dim param1 As SqlClient.SqlParameter = New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            param1.Direction = Data.ParameterDirection.Output
            cmd.Parameters.Add(param1)
            If Not isNew Then
                cmd.Parameters.AddWithValue("OldCode", oldCode)
            End If
            cmd.ExecuteNonQuery()
            If Not param1 Is Nothing AndAlso Not IsDBNull(param1.Value) Then
                Misc.ErrorMsg(param1.Value)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Runs msp.ClearProjectByCode for the current Code; it reads no ErrorMessage and returns
    ''' nothing, so callers learn of a failure only through the error dialog in the catch block.
    ''' </summary>
    Sub Delete()
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.ClearProjectByCode", db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("Code", Code)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub
End Class
