' The host: the start of ProjectHost, a small program that plays the scheduling host. It creates
' the application object (with a new empty project when no file is named), loads the add-in
' ConstructionProject.Connect through the VSTO stand-in when ConstructionProject.dll is found,
' then opens the project file named on its command line, as the host does, so the add-in's open
' handling runs for it, and shows its window.
'
'   ProjectHost.exe [project.xml|project.mpp] [--addin path\ConstructionProject.dll]
'
' The add-in is looked for at the --addin path, then at the path in the PROJECTHOST_ADDIN
' environment variable, then next to ProjectHost.exe, then in the add-in's own build folder.
Imports System.Reflection
Imports MSProject = Microsoft.Office.Interop.MSProject

Friend Module HostMain

    Private Const AddInFile As String = "ConstructionProject.dll"
    ''' <summary>The add-in's folder: the host finds the add-in's own libraries there.</summary>
    Private addInFolder As String

    <STAThread>
    Friend Sub Main(args As String())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveLoaded

        Dim projectFile As String = Nothing
        Dim addInPath As String = Nothing
        Dim i = 0
        While i < args.Length
            If args(i) = "--addin" AndAlso i + 1 < args.Length Then
                addInPath = args(i + 1)
                i += 1
            Else
                projectFile = args(i)
            End If
            i += 1
        End While

        Dim app As New MSProject.Application()
        If projectFile Is Nothing Then app.FileNew()

        Dim addIn As AddInHost = Nothing
        Dim found = FindAddIn(addInPath)
        If found IsNot Nothing Then
            addIn = New AddInHost(app)
            addInFolder = IO.Path.GetDirectoryName(found)
            Try
                addIn.Load(found)
            Catch ex As Exception
                ' The host goes on without the add-in, as it disables one that fails to start.
                Console.Error.WriteLine("The add-in " & found & " could not be loaded: " &
                                        If(TypeOf ex Is InvalidOperationException, ex.Message, ex.ToString()))
                addIn = Nothing
            End Try
        Else
            Console.Error.WriteLine("No add-in: " & AddInFile & " was not found.")
        End If
        If projectFile IsNot Nothing Then app.FileOpenEx(projectFile)

        Application.Run(New HostWindow(app, addIn))
    End Sub

    Private Function FindAddIn(given As String) As String
        Dim baseDir = AppDomain.CurrentDomain.BaseDirectory
        Dim candidates As New List(Of String)
        If Not String.IsNullOrEmpty(given) Then candidates.Add(given)
        Dim env = Environment.GetEnvironmentVariable("PROJECTHOST_ADDIN")
        If Not String.IsNullOrEmpty(env) Then candidates.Add(env)
        candidates.Add(IO.Path.Combine(baseDir, AddInFile))
        candidates.Add(IO.Path.Combine(baseDir, "..", "..", "..", "..", "002_ConstructionProject", "src", "bin", "Debug", AddInFile))
        For Each c In candidates
            If IO.File.Exists(c) Then Return IO.Path.GetFullPath(c)
        Next
        Return Nothing
    End Function

    ''' <summary>The add-in's references to the host's libraries get the copies the host has
    ''' loaded, so both sides share one Application type; its other libraries come from its folder.</summary>
    Private Function ResolveLoaded(sender As Object, e As ResolveEventArgs) As Assembly
        Dim wanted = New AssemblyName(e.Name).Name
        For Each a In AppDomain.CurrentDomain.GetAssemblies()
            If String.Equals(a.GetName().Name, wanted, StringComparison.OrdinalIgnoreCase) Then Return a
        Next
        Dim own = If(addInFolder Is Nothing, Nothing, IO.Path.Combine(addInFolder, wanted & ".dll"))
        If own IsNot Nothing AndAlso IO.File.Exists(own) Then Return Assembly.LoadFrom(own)
        Return Nothing
    End Function

End Module
