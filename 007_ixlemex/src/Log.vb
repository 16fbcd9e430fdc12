' Passes each log call to every listener in the shared Listeners list and decides where buffered
' records are saved. A Log instance holds only a source name and a start time. Application and
' Current are two separate instances, each created on first use, and both feed the same listeners.
' Start saves what is buffered under the old source and time and then switches them, while Finish
' saves and restores Application's source and start time. Any exception while logging is caught
' and discarded, so a listener that throws keeps the listeners after it from getting that call.
Imports System.IO

Public Class Log

    Public Shared Listeners As New List(Of LogListener)

    Private Shared appLog As Log
    Private Shared currLog As Log
    Private startTime As DateTime = DateTime.Now
    Private source As String = "App"

    Public Shared ReadOnly Property Application() As Log
        Get
            If appLog Is Nothing Then
                appLog = New Log
            End If
            Return appLog
        End Get
    End Property

    Public Shared ReadOnly Property Current() As Log
        Get
            If currLog Is Nothing Then
                currLog = New Log
            End If
            Return currLog
        End Get
    End Property

    Public Shared Sub WriteEntry(ByVal value As Object, Optional ByVal entryName As String = "Entry", Optional ByVal name As String = "msg", Optional ByVal parent As String = "")
        Try
            For Each listener As LogListener In Listeners
                listener.WriteEntry(value, entryName, name, parent)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub WriteEntry(ByVal values() As Object, Optional ByVal entryName As String = "Entry", Optional ByVal names() As String = Nothing, Optional ByVal parent As String = "", Optional ByVal join As Boolean = False, Optional ByVal id As String = "", Optional ByVal name As String = "")
        Try
            For Each listener As LogListener In Listeners
                listener.WriteEntry(values, entryName, names, parent, join, id, name)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub WriteError(ByVal msg As String, Optional ByVal errType As String = "", Optional ByVal details As String = "", Optional ByVal parent As String = "")
        Try
            For Each listener As LogListener In Listeners
                listener.WriteError(msg, errType, details, parent)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub WriteException(ByVal ex As Exception, Optional ByVal parent As String = "")
        Try
            For Each listener As LogListener In Listeners
                listener.WriteException(ex, parent)
            Next
        Catch ex1 As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the path from the instance: the assembly's folder, then
    ''' Log\&lt;source&gt;\&lt;source&gt;_&lt;start time as yyyyMMddTHHmmss&gt;, creating the folder
    ''' if needed, with each listener adding its own extension. Because the listeners are shared,
    ''' this saves everything buffered since the last flush, whichever instance wrote it.
    ''' </summary>
    Public Shared Sub Flush(ByVal logInst As Log)
        Try
            Dim dirPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
            Dim logdir As String = dirPath & "\Log\"
            Dim sourceDir As String = logdir & logInst.source & "\"
            Dim fileName As String = sourceDir & logInst.source & "_" & logInst.startTime.ToString("yyyyMMddTHHmmss")
            If Not Directory.Exists(sourceDir) Then
                Directory.CreateDirectory(sourceDir)
            End If

            For Each listener As LogListener In Listeners
                listener.Flush(fileName)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub Start(ByVal logInst As Log, Optional ByVal eventSourceName As String = "App")
        Try
            ' The flush has to come before the source and time change, or pending records would be
            ' saved under the new name.
            logInst.Flush()
            logInst.source = eventSourceName
            logInst.startTime = Date.Now
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub Finish(ByVal logInst As Log)
        Try
            ' Flushing first keeps the records written since Start in the file named for that
            ' source.
            logInst.Flush()
            logInst.source = Application.source
            logInst.startTime = Application.startTime
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub Clear()
    End Sub

    Public Sub Flush()
        Flush(Me)
    End Sub

    Public Sub Start(Optional ByVal eventSourceName As String = "App")
        Start(Me, eventSourceName)
    End Sub

    Public Sub Finish()
        Finish(Me)
    End Sub

End Class
