' A line-by-line script interpreter that drives the add-in from text files. Run reads each line,
' splits it into words with SplitString, looks up the first word in a name-to-command dictionary
' and calls that command's exec with the whole word array. Each command is a nested ScriptCommand
' subclass that reports its name through Command. addCommand gives each command a back-reference
' to the interpreter, through which it reaches the shared logger, the log tag and the working
' directory. Relative file arguments are resolved against the working directory, which starts as
' the script's own folder and can be changed by cd.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

''' <summary>Simple scripting language to test and suck stupid bugs out of your VSTO</summary>
Class ScriptedTest
    ''' <summary>To inherit by each new command</summary>
    Public MustInherit Class ScriptCommand
        ''' <summary>Access to new script-created command</summary>
        Public interpreter As ScriptedTest
        ''' <summary>Executes current command</summary>
        Public MustOverride Sub exec(argv As String())
        ''' <summary>Unique name of a command</summary>
        Public MustOverride Function Command() As String
        ''' <summary>Access to global logger</summary>
        Public Function logger() As CalcLogger
            ' Reads the interpreter's private logger field, which a nested class may access; it is
            ' Nothing until Run has assigned it.
            Return interpreter.logger
        End Function
        ''' <summary>Assign current instance of interpreter</summary>
        Public Sub setInterpreter(interp As ScriptedTest)
            ' Called by addCommand before the command is stored; until then interpreter is
            ' Nothing, and logger() and Log would throw.
            interpreter = interp
        End Sub
        ''' <summary>A wrapper for internal logger</summary>
        Public Sub Log(msgText As String, Optional taskId As Integer = -1, Optional msgType As GlobalLogger.Messages.LogLevel = GlobalLogger.Messages.LogLevel.Info, Optional skipStack As Integer = 0)
            'Simply adds a logTag to all log calls: from any class command has to log with 'command.Log(...)' instead of 'commad.logger().Log(...)'
            logger().Log(msgText, taskId, msgType, skipStack, interpreter.logTag)
        End Sub
    End Class
    ''' <summary>
    ''' Keyed by the string each command returns from Command(), which is matched exactly against
    ''' the first word of a script line.
    ''' </summary>
    Private cmdList As New Generic.Dictionary(Of String, ScriptCommand) ' List of all defined commands
    Private logger As CalcLogger ' A current calculation object
    Private silent As Boolean ' No windows
    Private workdir As String ' Starting directory
    ''' <summary>
    ''' Set by Run to "Script: " plus the script's file name and passed as the message source of
    ''' every log entry.
    ''' </summary>
    Private logTag As String ' From which file is code executed
    ''' <summary>Create new intepreter</summary>
    ''' <param name="silent">Should scripts be executed without user windows (for commands with logger)</param>
    Public Sub New(Optional silent As Boolean = False)
        Me.silent = silent
    End Sub
    ''' <summary>Splits string by space sybol with usage of quotes (")</summary>
    ''' <example>
    '''  Dim quotedString As String = """path\to\2013.11.13_Работы.xml"""
    '''  Dim words() As String = SplitString(quotedString)
    ''' </example>
    Public Shared Function SplitString(s As String) As String()
        ' Three states: escape (the previous char was a backslash), quoted and plain. Spaces end a
        ' word only in plain mode, quotes only toggle the mode and are dropped, and a backslash
        ' takes the next char literally. For example, `open "my file.mpp" a\"b` gives ["open", "my
        ' file.mpp", "a\"b"] with the escaped quote kept as a plain quote. A literal backslash
        ' must be written as two: `a\\b` gives `a\b`.
        Dim outp As New List(Of String)
        Dim qmode, esqmode As Boolean
        Dim cword As String = ""
        For Each ch In s
            If esqmode Then
                cword &= ch
                esqmode = False
            Else
                ' A backslash is never stored itself; a trailing lone backslash is simply lost.
                If ch.Equals("\"c) Then
                    esqmode = True
                ElseIf qmode Then
                    If ch.Equals(""""c) Then
                        qmode = False
                    Else
                        cword &= ch
                    End If
                Else
                    If ch.Equals(""""c) Then
                        qmode = True
                    ElseIf ch.Equals(" "c) Then
                        ' Runs of spaces produce no empty words, and an empty quoted pair "" adds
                        ' nothing because empty words are never emitted.
                        If Not cword.Equals("") Then
                            outp.Add(cword)
                            cword = ""
                        End If
                    Else
                        cword &= ch
                    End If
                End If
            End If
        Next
        ' Flushes the last word, which has no trailing space to end it.
        If Not cword.Equals("") Then
            outp.Add(cword)
            cword = ""
        End If
        Return outp.ToArray
    End Function
    ''' <summary>Check if path to file is set from the root</summary>
    Private Shared Function isAbsolutePath(p As String) As Boolean
        ' Only a drive-letter form counts: "C:\x" is absolute, while "C:\" (length 3) and
        ' "\\server\x" are treated as relative.
        If p.Length >= 4 AndAlso p.Substring(1, 2).Equals(":\") Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>Get path to object (if it's not set from root - schemes its dir path concatenated with specified path)</summary>
    ''' <param name="p">Path to parse</param>
    Public Function Path(p As String) As String
        If isAbsolutePath(p) Then
            Return p
        Else
            ' workdir has no trailing backslash, so one is inserted: with workdir "D:\tests",
            ' "a.mpp" becomes "D:\tests\a.mpp".
            Return workdir & "\" & p
        End If
    End Function
    ''' <summary>Calculate a script</summary>
    ''' <param name="logger">A logger to be used. Shows log window if silent mode is disabled</param>
    Public Sub Run(file As String, Optional logger As CalcLogger = Nothing)
        ' A caller may pass its logger so that a nested exec script writes into the same log.
        If logger Is Nothing Then logger = New CalcLogger
        Me.logger = logger
        ' Dictionary.Add throws on a duplicate key, so every registered command must return a
        ' distinct name.
        addCommand(New ShowMsg)
        addCommand(New OpenProject)
        addCommand(New CloseProject)
        addCommand(New RbmCalcProject)
        addCommand(New SmetaLoad)
        addCommand(New SmetaLoadNorms)
        addCommand(New NewProject)
        addCommand(New SetTaskField)
        addCommand(New CheckTaskField)
        addCommand(New CheckAssnField)
        addCommand(New RunRBMTest)
        addCommand(New LoadForm)
        addCommand(New ExecScript)
        addCommand(New LoadCFSettings)
        addCommand(New ShowLog)
        addCommand(New ChangeDir)
        addCommand(New Echo)
        addCommand(New SetVerbosity)
        ' The script path must contain a backslash; otherwise LastIndexOf returns -1 and Substring
        ' throws. With "D:\t\run.txt", workdir is "D:\t" and logTag is "Script: run.txt".
        workdir = file.Substring(0, file.LastIndexOf("\"))
        logTag = "Script: " & file.Substring(file.LastIndexOf("\") + 1)
        Dim f As IO.StreamReader
        Try
            ' Only a missing file is handled here; other open failures propagate to the caller.
            f = IO.File.OpenText(file)
        Catch nofile_ex As IO.FileNotFoundException
            If Not silent Then MsgBox("Script file not found: " & file)
            Exit Sub
        End Try
        While Not f.EndOfStream
            Dim currentCommand As String() = SplitString(f.ReadLine)
            ' Blank or all-space lines split into zero words and are skipped.
            If currentCommand.Length = 0 Then Continue While
            Dim com As String = currentCommand(0)
            ' A first word starting with # marks a comment line.
            If com.Length = 0 OrElse com(0) = "#" Then Continue While
            logger.Log(String.Format("Command: '{0}'", String.Join("' '", currentCommand)), msgType:=GlobalLogger.Messages.LogLevel.Warning, msgSource:=logTag)
            If Not cmdList.ContainsKey(com) Then
                logger.Log("Unknown command: " & com, msgType:=GlobalLogger.Messages.LogLevel.Err, msgSource:=logTag)
                ' An unknown command stops the rest of the script, but the log window is still
                ' shown below.
                Exit While
            End If
            Dim cmd As ScriptCommand = cmdList(com)
            Try
                ' argv(0) is the command name and arguments start at argv(1). A missing argument
                ' raises IndexOutOfRangeException, which is logged below, and the script goes on
                ' with the next line.
                cmd.exec(currentCommand)
            Catch ex As Exception
                logger.Log("Exception: " & ex.ToString(), msgType:=GlobalLogger.Messages.LogLevel.Err, msgSource:=logTag)
            End Try
        End While
        ' In non-silent mode the log window opens after each script finishes, including nested
        ' ones.
        If Not silent Then logger.PrepareLogWindow.Show()
        f.Close()
        logger = Nothing
    End Sub
    ''' <summary>Assign interpreter to command and put them to command list</summary>
    ''' <param name="cmd">an instance of inherited class used as a command</param>
    Private Sub addCommand(cmd As ScriptCommand)
        cmd.setInterpreter(Me)
        cmdList.Add(cmd.Command(), cmd)
    End Sub
    Public Class ShowMsg : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            MsgBox(argv(1))
        End Sub
        Public Overrides Function Command() As String
            Return "msgbox"
        End Function
    End Class
    Public Class OpenProject : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' Relative paths are resolved against the interpreter's current workdir.
            application.FileOpenEx(interpreter.Path(argv(1)))
        End Sub
        Public Overrides Function Command() As String
            Return "open"
        End Function
    End Class
    Public Class CloseProject : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            application.FileCloseEx(PjSaveType.pjPromptSave)
        End Sub
        Public Overrides Function Command() As String
            Return "close"
        End Function
    End Class
    Public Class NewProject : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            application.FileNew
        End Sub
        Public Overrides Function Command() As String
            Return "new"
        End Function
    End Class
    Public Class RbmCalcProject : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Modules.ResourceBudget.Calculate(False, False, False)
        End Sub
        Public Overrides Function Command() As String
            Return "rbm_calc"
        End Function
    End Class
    Public Class SmetaLoad : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' The argument is passed unchanged, without Path resolution, unlike the other file
            ' commands.
            Modules.ModuleSmeta.LoadSmetaTest(argv(1))
        End Sub
        Public Overrides Function Command() As String
            Return "smeta_load"
        End Function
    End Class
    Public Class SmetaLoadNorms : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' The second constructor argument is Nothing, and the file is closed only after the
            ' norm pool has been loaded from it.
            Dim arpsFile As New Smeta.ARPS(interpreter.Path(argv(1)), Nothing)
            Dim el As New TP_Smeta.ErrorLog
            Dim imp As New RBImport(el)
            imp.LoadNormPool(arpsFile, Nothing)
            arpsFile.Close()
        End Sub
        Public Overrides Function Command() As String
            Return "smeta_load_norms"
        End Function
    End Class
    Public Class SetTaskField : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' argv(1) is parsed as an integer task index for Tasks.Item, argv(2) names the field
            ' and argv(3) is the value as text.
            TaskHelper.SetFieldValue(application.ActiveProject.Tasks.Item(Integer.Parse(argv(1))), argv(2), argv(3))
        End Sub
        Public Overrides Function Command() As String
            Return "set_task_field"
        End Function
    End Class
    Public Class CheckTaskField : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Dim val As Double = TaskHelper.GetFieldValue(application.ActiveProject.Tasks.Item(Integer.Parse(argv(1))), argv(2))
            Dim exp As Double = Double.Parse(argv(3))
            Dim eps As Double = Double.Parse(argv(4))
            ' The test passes when exp-eps <= val <= exp+eps. For example, expected 10 with eps
            ' 0.5 passes 10.4 and fails 10.6. Double.Parse uses the current culture's decimal
            ' separator.
            If val < exp - eps Or val > exp + eps Then
                logger.Log("Test failed.", msgType:=GlobalLogger.Messages.LogLevel.Err, msgSource:=interpreter.logTag)
            Else
                logger.Log("Test passed.", msgType:=GlobalLogger.Messages.LogLevel.Info, msgSource:=interpreter.logTag)
            End If
        End Sub
        Public Overrides Function Command() As String
            Return "check_task_field"
        End Function
    End Class
    Public Class CheckAssnField : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Dim tsk As MSProject.Task = application.ActiveProject.Tasks.Item(Integer.Parse(argv(1)))
            Dim asn As Assignment = Nothing
            ' Takes the first assignment whose ResourceName matches argv(2) exactly, case
            ' included.
            For Each a As Assignment In tsk.Assignments
                If a.ResourceName.Equals(argv(2)) Then asn = a : Exit For
            Next
            If asn Is Nothing Then logger.Log("Test FAILED: No such assignment", msgType:=GlobalLogger.Messages.LogLevel.Err, msgSource:=interpreter.logTag) : Exit Sub
            Dim val As Double = AssignmentHelper.GetAssnField(asn, argv(3))
            Dim exp As Double = Double.Parse(argv(4))
            Dim eps As Double = Double.Parse(argv(5))
            If val < exp - eps Or val > exp + eps Then
                logger.Log("Test FAILED. Value = " & val.ToString & ", Expected value = " & exp.ToString, msgType:=GlobalLogger.Messages.LogLevel.Err, msgSource:=interpreter.logTag)
            Else
                logger.Log("Test passed.", msgType:=GlobalLogger.Messages.LogLevel.Info, msgSource:=interpreter.logTag)
            End If
        End Sub
        Public Overrides Function Command() As String
            Return "check_assn_field"
        End Function
    End Class
    Public Class RunRBMTest : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ConstructionProject.ResourceBudget.Test.TestModule(logger)
        End Sub
        Public Overrides Function Command() As String
            Return "run_rbm_test"
        End Function
    End Class
    Public Class LoadForm : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Dim file As String = interpreter.Path(argv(1))

            ' The preview is disabled so loading runs without a form when driven from a script.
            Dim t As LoadFromExcelXML = New LoadFromExcelXML() With {.ShowPreview = False}
            t.TryLoad(file, True, "")
        End Sub
        Public Overrides Function Command() As String
            Return "load_form"
        End Function
    End Class
    Public Class ExecScript : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Dim file As String = interpreter.Path(argv(1))
            ' The child interpreter inherits the silent flag and shares the logger. Its own
            ' workdir becomes the child script's folder, so this interpreter's workdir is not
            ' changed.
            Dim s As New ScriptedTest(interpreter.silent)
            s.Run(file, logger)
        End Sub
        Public Overrides Function Command() As String
            Return "exec"
        End Function
    End Class
    Public Class LoadCFSettings : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            Dim file As String = interpreter.Path(argv(1))
            If SM.FieldSettings.LoadFromXMl(file, "CustomFieldSet", False) Then Modules.VisualColumns.LoadSettings() Else SM.CustomFieldSetExeption(file)
        End Sub
        Public Overrides Function Command() As String
            Return "load_custom_fields"
        End Function
    End Class
    Public Class ShowLog : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            With logger.PrepareLogWindow
                .showModuleSelector = True
                .Show()
            End With
        End Sub
        Public Overrides Function Command() As String
            Return "show_log"
        End Function
    End Class
    Public Class ChangeDir : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' The argument is stored as given, not passed through Path, so a relative value is not
            ' combined with the current directory.
            interpreter.workdir = argv(1)
        End Sub
        Public Overrides Function Command() As String
            Return "cd"
        End Function
    End Class
    Public Class SetVerbosity : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' Byte.Parse throws on values outside 0-255 or on non-numbers. The level then indexes
            ' lvlTitles, so it must be within that array's bounds.
            GlobalLogger.LogLevel = Byte.Parse(argv(1))
            logger.Log("Logging verbosity set to " & GlobalLogger.lvlTitles(GlobalLogger.LogLevel), msgType:=GlobalLogger.Messages.LogLevel.Info, msgSource:=interpreter.logTag)
        End Sub
        Public Overrides Function Command() As String
            Return "set_verbosity"
        End Function
    End Class
    Public Class Echo : Inherits ScriptCommand
        Public Overrides Sub exec(argv() As String)
            ' Logged at Warning level, the same level as the command trace, so echoes appear
            ' alongside the commands.
            logger.Log(argv(1), msgType:=GlobalLogger.Messages.LogLevel.Warning, msgSource:=interpreter.logTag)
        End Sub
        Public Overrides Function Command() As String
            Return "echo"
        End Function
    End Class
End Class
