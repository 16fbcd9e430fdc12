Imports System.Reflection
Imports System.Windows.Forms
Imports ConstructionProject
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' What the job tests share: the add-in started as the host starts it, a copy of the host's
''' example project, and the user's part in the dialogs a job opens.
''' </summary>
Friend Module Harness
    Friend ReadOnly Property App As MSProject.Application
        Get
            Return PPInterop.application
        End Get
    End Property

    ''' <summary>
    ''' The add-in's start as the host runs it, up to the modules' registration (the steps after it
    ''' ask for a shared folder in a dialog: the run's own is chosen in it first), and the ribbon
    ''' loaded, once for all test classes.
    ''' </summary>
    Friend Sub StartAddIn()
        If TPModulesRegistrator.GetRegisteredModule(GetType(ImpExp)) Is Nothing Then Start()
        ' The host's events reach the add-in through the handlers the start creates next.
        Dim events = GetType(Connect).GetField("_tpEvents", BindingFlags.Static Or BindingFlags.NonPublic)
        If events.GetValue(Nothing) Is Nothing Then events.SetValue(Nothing, New TP_Events(App))
    End Sub

    Private Sub Start()
        ' A user's add-in always has the shared folder chosen at the first start; without one the
        ' exchange folders would lie at the file-system root, shared with every other run.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "cp-shared-" & Guid.NewGuid().ToString("N"))).FullName
        Using answerer As New DialogAnswerer(Sub(f)
                                                 CType(f, DirectorySharing).tbDirectorySharing.Text = folder
                                                 Click(f, "bSelect")
                                             End Sub)
            Call New DirectorySharing().ShowDialog()
        End Using
        Dim addIn As New Connect(New Microsoft.Office.Tools.Factory(), New Host(New MSProject.Application()))
        CType(addIn, Microsoft.VisualStudio.Tools.Applications.Runtime.IEntryPoint).Initialize()
        Dim [step] = Sub(name As String) GetType(Connect).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(addIn, Nothing)
        [step]("ProjectServerInit")
        PPInterop.Init(addIn.Application)
        [step]("CultureInit")
        [step]("SettingsInit")
        [step]("CreateMainToolbar")
        [step]("FunctionalModulesInit")
        Call New Ribbon().ribbonLoaded(New LoadedRibbon())
    End Sub

    ''' <summary>The host's ribbon as the add-in's onLoad callback gets it; it redraws nothing here.</summary>
    Private Class LoadedRibbon
        Implements Microsoft.Office.Core.IRibbonUI
        Public Sub Invalidate() Implements Microsoft.Office.Core.IRibbonUI.Invalidate
        End Sub
        Public Sub InvalidateControl(ControlID As String) Implements Microsoft.Office.Core.IRibbonUI.InvalidateControl
        End Sub
    End Class

    Friend Class Host
        Implements IServiceProvider
        Private ReadOnly app As MSProject.Application
        Public Sub New(app As MSProject.Application)
            Me.app = app
        End Sub
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType.IsInstanceOfType(app), app, Nothing)
        End Function
    End Class

    ''' <summary>The repository's file at this relative path (the example project, the installer's files).</summary>
    Friend Function RepoFile(ParamArray parts As String()) As String
        Dim root = Path.GetDirectoryName(GetType(Harness).Assembly.Location)
        While Not File.Exists(Path.Combine(root, "ConstructionProject.sln"))
            root = Path.GetDirectoryName(root)
        End While
        Return Path.Combine({root}.Concat(parts).ToArray())
    End Function

    ''' <summary>Opens a copy of the host's example project (tasks, resources, assignments, Text1) made in dir.</summary>
    Friend Function OpenExample(dir As String) As String
        Dim copy = Path.Combine(dir, "example.xml")
        File.Copy(RepoFile("stubs", "ProjectHost", "example.xml"), copy)
        App.FileOpenEx(copy)
        Return App.ActiveProject.FullName
    End Function

    ''' <summary>Closes every open project unsaved.</summary>
    Friend Sub CloseAll()
        While App.ActiveProject IsNot Nothing
            App.FileCloseEx(MSProject.PjSaveType.pjDoNotSave)
        End While
    End Sub

    ''' <summary>Runs the command by its id as a click does; each modal window it opens is handed to answer.</summary>
    Friend Function Run(id As String, answer As Action(Of Form)) As List(Of String)
        ' Mono's file dialogs open in the folder used last, which a former test may have deleted
        ' (the dialog then stops on a message); they start in an empty folder instead (one that
        ' lists many files is drawn past what the X server allocates, and the dialog fails).
        StartFileDialogsIn(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ConstructionProject.Tests.Dialogs")).FullName)
        Using answerer As New DialogAnswerer(answer)
            CallbackRegistrator.OnAction(id)
            Return answerer.Seen
        End Using
    End Function

    ''' <summary>Picks the file in a file dialog (or cancels it with Nothing); closes any other window.</summary>
    Friend Sub ChooseFile(f As Form, fileName As String)
        Dim owner = FileDialogOf(f)
        If owner Is Nothing OrElse fileName Is Nothing Then
            f.DialogResult = DialogResult.Cancel
            Return
        End If
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
        CType(field("fileNameComboBox"), ComboBox).Text = fileName
        CType(field("openSaveButton"), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Mono's file dialogs open in the folder used last (kept in its settings), and one a former
    ''' test has deleted leaves them where a typed path is not taken; they start in folder instead.
    ''' </summary>
    Friend Sub StartFileDialogsIn(folder As String)
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).
            Invoke(Nothing, {"FileDialog", "LastFolder", folder})
    End Sub

    ''' <summary>The file dialog whose window this is (Mono draws the dialogs as forms of its own), or Nothing.</summary>
    Friend Function FileDialogOf(f As Form) As FileDialog
        Return TryCast(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f), FileDialog)
    End Function

    ''' <summary>
    ''' Clicks the exchange form's row (the chosen one, else the first, if any) in the schema list, as a
    ''' user does before a toolbar button: that makes the forms' grid the one the buttons act on.
    ''' </summary>
    Friend Function ClickExchangeForm(f As Form) As SelectSchema
        Dim list = CType(f, SelectSchema)
        Dim row = If(list.dgvShemas.CurrentRow, list.dgvShemas.Rows.Cast(Of DataGridViewRow)().FirstOrDefault())
        If row Is Nothing Then Return list
        list.dgvShemas.ClearSelection()
        row.Selected = True
        Return list
    End Function

    Friend Sub Click(f As Form, button As String)
        CType(f.Controls.Find(button, True).Single(), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Plays the user while a job runs: each modal window that opens on this thread is noted in
    ''' Seen (file dialogs as "file:" and the name chosen, message boxes as "message:" and their
    ''' text, the log window as "log:" and its lines, others by type) and handed to the answer.
    ''' </summary>
    Friend Class DialogAnswerer
        Implements IDisposable
        Public ReadOnly Seen As New List(Of String)
        Private ReadOnly answer As Action(Of Form)
        Private ReadOnly handled As New HashSet(Of Form)
        Private pending As Form
        Private WithEvents timer As New Timer With {.Interval = 50}

        Public Sub New(answer As Action(Of Form))
            Me.answer = answer
            timer.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
            Dim f = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Not handled.Contains(x))
            If f Is Nothing Then Return
            ' Answered on the tick after the one that first sees it: a close sent while Mono still
            ' starts the window's modal loop is lost, and the job would wait on it.
            If f IsNot pending Then pending = f : Return
            handled.Add(f)
            ' Answered from the form's own queue, so that windows the answer opens are answered in turn.
            f.BeginInvoke(Sub()
                              Dim seenAs = Describe(f)
                              answer(f)
                              If FileDialogOf(f) IsNot Nothing Then seenAs &= Path.GetFileName(FileDialogOf(f).FileName)
                              Seen.Add(seenAs)
                          End Sub)
        End Sub

        Private Shared Function Describe(f As Form) As String
            If FileDialogOf(f) IsNot Nothing Then Return "file:" ' and the name chosen, once answered
            If f.GetType().Name = "MessageBoxForm" Then Return "message:" & CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
            If TypeOf f Is GlobalLogView Then Return "log:" & String.Join(vbLf, f.Controls.OfType(Of TextBox)().Select(Function(c) c.Text))
            Return f.GetType().Name
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class
End Module
