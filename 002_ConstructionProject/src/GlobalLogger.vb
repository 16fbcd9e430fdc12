Imports System.IO

''' <summary>
''' Keeps an in-memory log through a lazily created single instance. Log filters and stores
''' messages, FilteredItems and GetLog select and format them, and Save appends them to a file.
''' </summary>
Public Class GlobalLogger
    Public Const DefaultTaskId As Int16 = -2

    Public Class Messages
        Friend Sub New()
        End Sub
        Public Enum LogLevel As Integer
            Debug
            Info
            Warning
            Err
            Fatal
        End Enum

        ''' <summary>
        ''' Log sets Timestamp again when it builds a message and leaves CalcID at 0. The level
        ''' field holds the LogLevel value as a byte and indexes lvlTitles.
        ''' </summary>
        Public Timestamp As Date = Date.Now, Text As String, level As Byte, ObjID As String, ModName As String, CalcID As Integer 'Номер запуска рапорова
        'source - информация об источнике ошибки (файл и номер строки).
        Public source As String

        Public Sub StoreSource(frameNo As Integer)
        End Sub
        Public Overrides Function ToString() As String
            Return "GlobalLog.Message: " & Me.Text
        End Function

    End Class 'Messages

    ''' <summary>
    ''' isDetailedDebugLogUsed is read from settings only when the first instance is built. Until
    ''' Inst has been touched, Log therefore discards Debug messages.
    ''' </summary>
    Shared instance As GlobalLogger, isDetailedDebugLogUsed As Boolean
    ''' <summary>
    ''' The order must match the LogLevel enum (Debug = 0 through Fatal = 4), because FormatLog
    ''' looks titles up by level.
    ''' </summary>
    Public Shared lvlTitles() As String = New String() {"Debug", "Info", "Warn", "Error", "Fatal"}
    ''' <summary>
    ''' Arguments are {0} timestamp, {1} level title, {2} module, {3} CalcID, {4} source, {5} text
    ''' and {6} seconds since the previous entry. For example, develFormat shows 1.5 seconds as
    ''' "+01.50s".
    ''' </summary>
    Public Const defFormat As String = "  * {0,15}  {1,5}  {2,10} " & vbCrLf & "{5}" & vbCrLf,
                 develFormat As String = "  * +{6:#00.00}s  {1,5}  {2,10} {3,10} {4,20}" & vbCrLf & "{5}" & vbCrLf

    ''' <summary>
    ''' Messages below this level are still returned by Log but are not stored.
    ''' </summary>
    Public Shared Property LogLevel As Messages.LogLevel
        Get
            Return Inst.minLevel
        End Get
        Set(ByVal value As Messages.LogLevel)
            Inst.minLevel = value
        End Set
    End Property

    Private minLevel As Messages.LogLevel = Messages.LogLevel.Debug
    Private logData As List(Of Messages)
    Private lastCalcID As Integer = 0

    Public Sub New()
        Init()
        isDetailedDebugLogUsed = SM.settingsStoreManager.GetBool("UseDetailedDebugLog", False)
    End Sub 'New

    Public Shared ReadOnly Property Inst() As GlobalLogger
        Get
            If instance Is Nothing Then
                instance = New GlobalLogger()
            End If
            Return instance
        End Get
    End Property

    Public Sub Init()
        logData = New List(Of Messages)()
    End Sub


    ''' <summary>
    ''' Because "" = Nothing in VB, an empty modName also falls back to the resource name. The
    ''' message is returned even when minLevel keeps it out of the list.
    ''' </summary>
    Public Shared Function Log(ByVal msgText As String, ByVal Optional id As String = Nothing, ByVal Optional msgType As Messages.LogLevel = Messages.LogLevel.Info, ByVal Optional modName As String = Nothing) As Messages
        If msgType = Messages.LogLevel.Debug AndAlso Not isDetailedDebugLogUsed Then Return Nothing
        If modName = Nothing Then modName = My.Resources.strings.GL_mod_other
        Dim msg = New Messages() With {.Timestamp = Date.Now, .Text = msgText, .level = CByte(msgType), .ObjID = id, .ModName = modName}
        msg.StoreSource(1)
        ' Once there are 15001 entries, the oldest 5001 are dropped. Truncate's own warning and
        ' then this message are added, which can leave 10002 entries.
        If Inst.logData.Count > 15000 Then Inst.Truncate(10000)
        If Inst.minLevel <= msgType Then Inst.logData.Add(msg)
        Return msg
    End Function 'Log


    ''' <summary>
    ''' Writes every stored entry from Debug upward. When format is Nothing, FormatLog falls back to
    ''' defFormat.
    ''' </summary>
    Public Shared Sub Save(Optional ByVal logPath As String = Nothing, Optional ByVal format As String = Nothing)
        If logPath Is Nothing Then logPath = SM.LogsPath & "\CP_calculation.log"
        File.AppendAllText(logPath, ("CP log file." & vbCrLf & "Build " & BuildInfo.Build & vbCrLf & " vim:filetype=turbolog" & vbCrLf))
        File.AppendAllText(logPath, Inst.GetLog(Nothing, Nothing, format, Messages.LogLevel.Debug))
    End Sub

    ''' <summary>
    ''' Filters first and then formats. The default minLevel of Info leaves Debug entries out unless
    ''' asked for.
    ''' </summary>
    Public Function GetLog(ByVal Optional modName As String = Nothing, ByVal Optional obj As String = Nothing, ByVal Optional format As String = defFormat, ByVal Optional minLevel As Messages.LogLevel = Messages.LogLevel.Info, ByVal Optional calcNo As Integer = -1) As String
        Return CType(FormatLog(FilteredItems(modName, minLevel, obj, calcNo), format), String)
    End Function

    Public Shared Function FormatLog(ByVal items As List(Of Messages), ByVal Optional format As String = Nothing) As Object
        ' prevTime starts at the current time, so the first entry's gap is negative and clamped to
        ' 0. Each later entry shows the seconds since the one before it.
        Dim res As String = String.Empty, prevTime As Date = DateTime.Now, secs As Double
        If items Is Nothing Then Return res
        If format Is Nothing Then format = defFormat
        For Each msg As Messages In items
            With (msg)
                secs = .Timestamp.Subtract(prevTime).TotalSeconds
                If secs < 0 Then secs = 0
                res += String.Format(format, .Timestamp, lvlTitles(.level), .ModName, .CalcID, .source, .Text, secs)
                ' Both formats already end in vbCrLf, so this adds a blank line between entries.
                res += vbCrLf
                prevTime = .Timestamp
            End With
        Next
        Return res
    End Function

    Public ReadOnly Property LogItems() As List(Of Messages)
        Get
            ' Returns a new list holding the same Messages objects. Loops over it are unaffected
            ' by entries added or removed during the loop.
            Return New List(Of Messages)(logData)
        End Get
    End Property
    Public Function FilteredItems(ByVal Optional modName As String = Nothing, ByVal Optional minLevel As Messages.LogLevel = Messages.LogLevel.Info, ByVal Optional obj As String = Nothing, ByVal Optional calcNo As Integer = -1) As List(Of Messages)
        Dim res As New List(Of Messages)
        For Each msg As Messages In LogItems
            ' Each argument left at its default (Nothing or -1) matches every message. Otherwise
            ' the message must equal it, and its level must be at least minLevel.
            If (modName IsNot Nothing And msg.ModName <> modName) OrElse
                (obj IsNot Nothing And msg.ObjID <> obj) OrElse
                (calcNo <> -1 And msg.CalcID <> calcNo) OrElse
                msg.level < minLevel Then Continue For
            res.Add(msg)
        Next
        Return res
    End Function

    ''' <summary>
    ''' The first call returns 1, and each call adds one to this instance's counter.
    ''' </summary>
    Public Function GetNextCalcID() As Integer
        lastCalcID += 1
        Return lastCalcID
    End Function

    ''' <summary>
    ''' Keeps the newest len entries by removing from the front. For example, 12000 entries with len
    ''' 1000 loses 11000, and then the Warning that Log writes may add one more.
    ''' </summary>
    Public Sub Truncate(ByVal Optional len As Integer = 1000)
        If logData.Count <= len Then Return
        Dim oldCount As Integer = logData.Count
        logData.RemoveRange(0, logData.Count - len)
        Log("Log truncated: " + oldCount.ToString() + " -> " + logData.Count.ToString(), Nothing, Messages.LogLevel.Warning)
    End Sub
End Class
