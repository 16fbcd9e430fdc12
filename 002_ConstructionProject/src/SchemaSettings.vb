' Loads and saves settings DataSets as XML, either in a local file or as a named config through
' WebServiceManager, and checks the database version against the add-in version. Read and Save
' choose the back end from SM.IsSettingsInWeb, so callers pass both a file path and a config name.
' The file routines use the shared UTF-8 encoding for both writing and reading.
' DBVersion.IsDBCompatible queries the database and caches the version that DB and ErrorText
' report, so it should run before those are read.
Imports System.IO
Imports ConstructionProject.GlobalLogger.Messages

Friend Class DatasetSaver
  ''' <summary>
  ''' Encoding.UTF8 makes StreamWriter write a byte order mark at the start of new files.
  ''' </summary>
  Friend Shared encoding As System.Text.Encoding = System.Text.Encoding.UTF8
  ''' <summary>
  ''' On any exception the error is shown with onErrorMsg in front, separated by a blank line when
  ''' it is not empty. The function then falls through and returns False.
  ''' </summary>
  Friend Shared Function SaveXMLDocument(ByVal xdoc As System.Xml.XmlDocument, ByVal location As String, Optional ByVal onErrorMsg As String = "") As Boolean
    Try
      Using w As New StreamWriter(location, False, encoding)
        xdoc.Save(w)
        w.Close()
      End Using
      Return True
    Catch ex2 As System.UnauthorizedAccessException
      Misc.ShowExtError(onErrorMsg & IIf(onErrorMsg = "", "", vbCrLf & vbCrLf).ToString() & ex2.Message, ex2.ToString)
    Catch ex As Exception
      Misc.ShowExtError(onErrorMsg & IIf(onErrorMsg = "", "", vbCrLf & vbCrLf).ToString() & ex.Message, ex.ToString)
    End Try
  End Function
  Friend Shared Function SaveToXML(ByVal ds As System.Data.DataSet, ByVal location As String, Optional ByVal onErrorMsg As String = "") As Boolean
    Try
      ' Missing parent folders are created before the writer opens the file.
      Dim directory As String = System.IO.Path.GetDirectoryName(location)
      If Not System.IO.Directory.Exists(directory) Then
        System.IO.Directory.CreateDirectory(directory)
      End If
      Using w As New StreamWriter(location, False, encoding)
        ' AcceptChanges marks all rows unchanged, so after saving, the in-memory DataSet has no
        ' pending edits.
        ds.AcceptChanges()
        ds.WriteXml(w)
        w.Close()
      End Using
    Catch ex As System.UnauthorizedAccessException
      ' Only access denial is caught: the user is told, then a SilentException carries it upward.
      ' Other errors propagate unchanged.
      MsgBox(My.Resources.messages.Cannt_save_settings & " " & location)
      Throw New Misc.SilentException(ex, Nothing)
    End Try
    Return True
  End Function

  Friend Shared Function ReadFromXML(ByVal ds As System.Data.DataSet, ByVal location As String, Optional ByVal onErrorMsg As String = "") As Boolean
    Dim bread As Boolean = False
    ' A missing file is not an error: the DataSet is left as it is and False is returned.
    If System.IO.File.Exists(location) Then
      Try
        Using r As New StreamReader(location, encoding)
          ds.ReadXml(r)
          r.Close()
        End Using
        ' ReadXml adds to whatever the DataSet already holds; AcceptChanges then marks the loaded
        ' rows as unchanged.
        ds.AcceptChanges()
        bread = True
      Catch ex As Exception
        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_FailedReadXMLds, location), MsgBoxStyle.Exclamation)
        GlobalLogger.Log(String.Format("ERROR, Failed to read dataset from '{0}', --> '{1}'", location, ex.Message),
                         String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name),
                         GlobalLogger.Messages.LogLevel.Err, Nothing)
      End Try
    End If
    Return bread
  End Function
  Friend Shared Function SaveToWS(ByVal ds As System.Data.DataSet, ByVal configName As String, Optional ByVal onErrorMsg As String = "") As Boolean
    Try
      Dim sw = New StringWriter
      ds.AcceptChanges()
      ds.WriteXml(sw)
      sw.Close()

      WebServiceManager.SaveConfig(configName, sw.ToString, "")
      Return True
    Catch ex As System.UnauthorizedAccessException
      MsgBox(My.Resources.messages.Cannt_save_settings)
      Throw New Misc.SilentException(ex, Nothing)
    End Try
  End Function
  Friend Shared Function ReadFromWS(ByVal ds As System.Data.DataSet, ByVal configName As String, Optional ByVal onErrorMsg As String = "") As Boolean
    Dim bread As Boolean = False
    ' Same contract as ReadFromXML: a missing config returns False without a message.
    If WebServiceManager.isConfExist(configName, "") Then
      Try
        Dim txtXML = WebServiceManager.LoadConfigText(configName, "")
        Dim r = New StringReader(txtXML)

        ds.ReadXml(r)
        ds.AcceptChanges()
        bread = True
      Catch ex As Exception
        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_FailedReadXMLds, "config -> " & configName), MsgBoxStyle.Exclamation)
        GlobalLogger.Log(String.Format("ERROR, Failed to read dataset from WEB location, configname '{0}', --> '{1}'", configName, ex.Message),
                         String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name),
                         GlobalLogger.Messages.LogLevel.Err, Nothing)
      End Try
    End If
    Return bread
  End Function


  Friend Shared Function Read(ByVal ds As System.Data.DataSet, ByVal location As String, ByVal configName As String, Optional ByVal onErrorMsg As String = "") As Boolean
    If SM.IsSettingsInWeb Then
      Return ReadFromWS(ds, configName, onErrorMsg)
    Else
      Return ReadFromXML(ds, location, onErrorMsg)
    End If

  End Function

  Friend Shared Function Save(ByVal ds As System.Data.DataSet, ByVal location As String, ByVal configName As String, Optional ByVal onErrorMsg As String = "") As Boolean
    If SM.IsSettingsInWeb Then
      Return SaveToWS(ds, configName, onErrorMsg)
    Else
      Return SaveToXML(ds, location, onErrorMsg)
    End If
  End Function

  ''' <summary>
  ''' Rewrites the file in place. Lines are decoded with the system default code page, and each one,
  ''' the last included, is written back as UTF-8 without a byte order mark and followed by CRLF.
  ''' </summary>
  Friend Shared Sub ChangeEncoding(ByVal location As String)
    Dim utf8WithoutBom As New System.Text.UTF8Encoding()
    Dim lines = IO.File.ReadAllLines(location, System.Text.Encoding.Default)
    Dim _file As New System.IO.FileStream(location, IO.FileMode.Create)
    Dim _writer As System.IO.BinaryWriter = New System.IO.BinaryWriter(_file, System.Text.Encoding.UTF8)
    For i As Integer = 0 To lines.Length - 1
      Dim encodedBytes As Byte() = utf8WithoutBom.GetBytes(lines(i) & vbCrLf)
      _writer.Write(encodedBytes)
    Next
    _writer.Flush()
    _writer.Close()
    _file.Close()
  End Sub
End Class

Public Class DBVersion
  Private Shared _dbVersion As String = "?"
  Public Shared ReadOnly Property AddIn As String
    Get
      Return "16.0"
    End Get
  End Property
  Public Shared ReadOnly Property DB() As String
    Get
      Return _dbVersion
    End Get
  End Property
  Public Shared Function ErrorText() As String
    ' Only the major part before the first dot is compared. For example, DB 15.2 against add-in
    ' 16.0 gives 15 versus 16, which is reported as incompatible, and since 15 is lower the
    ' message asks to update the database.
    Dim mj = DB.Split(".")(0)
    Dim mjAddin As String = AddIn.Split(".")(0)

    Return String.Format("Версия базы: {0} - {2} с версией надстройки ({1}). {3}", DB, AddIn, IIf(mj = mjAddin, "совместима", "не совместима"),
                         "" & vbCrLf & IIf(Val(mj) < Val(mjAddin), "Обновите базу", "Обновите надстройку"))
  End Function
  Public Shared Function IsDBCompatible() As Boolean
    Try
      ' Reset first, because any exception below is swallowed. A failed query then leaves DB as ?,
      ' which never matches the add-in major version, so the result is False.
      _dbVersion = "?"
      Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("ss.GetDBVersion")
      cmd.CommandType = CommandType.StoredProcedure

      Dim param As SqlClient.SqlParameter = New SqlClient.SqlParameter("@DBVersion", SqlDbType.NVarChar, 50)
      param.Direction = ParameterDirection.Output
      param.Value = _dbVersion

      cmd.Parameters.Add(param)
      cmd.Connection = UltraXLS.CommonMisc.db
      cmd.ExecuteNonQuery()
      ' The output parameter is copied only when the procedure returned a non-null value.
      If (Not param.Value Is DBNull.Value) And Not param.Value Is Nothing Then
        _dbVersion = param.Value
      End If
    Catch ex As Exception

    End Try
    Return AddIn.Split(".")(0) = DB.Split(".")(0)
  End Function
End Class
