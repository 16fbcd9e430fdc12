Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Module Misc

    ''' <summary>
    ''' Use URL handlers on registry to show an URL
    ''' </summary>
    ''' <param name="url">The URL to be opened</param>
    Public Sub OpenUrlInIE(ByVal url As String)
        ' "iexplore" is started as a program with the URL as its argument, so it must be found by
        ' Windows.
        OpenUrl(url, "iexplore")
    End Sub

    ''' <summary>
    ''' Use URL handlers on registry to show an URL 
    ''' </summary>
    ''' <param name="url">The URL to be opened</param>
    Public Sub OpenUrlInDefaultBrowser(ByVal url As String)
        OpenUrl(url)
    End Sub

    ''' <summary>
    ''' Open URL using browser specified - default browser if browser = "" 
    ''' </summary>
    ''' <param name="url">URL to be opened</param> 
    ''' <param name="browser">Optional string with the program executable for the browser program</param>
    Public Sub OpenUrl(ByVal url As String, Optional ByVal browser As String = "")
        ' Without a browser, Process.Start opens the URL through the shell, with whatever program
        ' is registered for it.
        If browser = "" Then
            'Use the default browser
            System.Diagnostics.Process.Start(url)
        Else
            'Use the browse specified as the parameter
            System.Diagnostics.Process.Start(browser, url)
        End If
    End Sub

    ''' <summary>
    ''' Adds an OUTPUT parameter to a SQL command object
    ''' </summary>
    ''' <param name="command">The SqlCommand object to add the parameter to</param>
    ''' <param name="ParameterName">Name of the parameter - Tag
    ''' that defines the parameter</param>
    ''' <param name="ParameterType">SqlDbType for the parameter</param>
    ''' <param name="ParameterSize">Size for the paramter</param>
    Public Sub AddOutputParam(ByVal command As SqlCommand, _
        ByVal ParameterName As String, _
        ByVal ParameterType As SqlDbType, _
        Optional ByVal ParameterSize As Integer = 0)

        ' The value can be read from param.Value only after the command has run.
        Dim param As SqlParameter = command.CreateParameter
        param.Direction = ParameterDirection.Output
        param.ParameterName = ParameterName
        param.SqlDbType = ParameterType
        param.Size = ParameterSize
        command.Parameters.Add(param)

    End Sub

    ''' <summary>
    '''		Clean a number string.
    ''' </summary>
    ''' <remarks>
    '''     This function uses regex to match numbers with optional fraction and 
    '''     thousand separations. If no number can be parsed, "0"
    ''' </remarks>
    Public Function CleanNumber(ByVal s As String) As String
        ' Returns only the first number found. Groups may be split by single spaces, and a "." or
        ' "," starts the fraction. Example: "Total 12 345,5 h" gives " 12 345,5", with the leading
        ' space kept, and "1.234,56" gives "1.234". A string with no digits gives "0".
        Dim match As Match = Regex.Match(s, "-?( ?\d{1,3})+([\.\,]\d+)?")
        If match.Success Then
            Return match.Value
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    '''		make a string formating using a printf-like (C function) syntax
    ''' </summary>
    ''' <example>
    '''     Printf("Total: (%) items", total)
    ''' </example>
    Public Function Printf(ByVal theFormat As String, ByVal ParamArray Values() As Object) As String
        ' Each value replaces the first "(%)" left, in order. Printf("Total: (%) items", 5) gives
        ' "Total: 5 items". A value that itself contains "(%)" is taken by the next value.
        Dim i As Object
        Dim pos As Long

        Printf = theFormat
        For Each i In Values
            pos = InStr(Printf, "(%)") ' get positions of position member
            ' replace by the right value 
            Printf = Left(Printf, pos - 1) & i & _
                Right(Printf, Len(Printf) - pos - 2)
        Next i
    End Function

    ''' <summary>
    '''     Shows the Exception Dialog.
    ''' </summary>
    Public Sub ShowErrorDialog(ByVal Err As String)
        ' Nothing also counts as empty in VB string comparison, so no dialog is shown for it
        ' either.
        If Err = String.Empty Then
            Exit Sub
        End If

        ' Inicia a Rotina
        Dim ed As New ErrorDialog
        ed.ErrorMsg.Text = Err
        ed.ShowDialog()

    End Sub

    ''' <summary>
    '''     Shows an error
    ''' </summary>
    ''' <param name="errDescr">The type of the error, like, fleet error, access error..</param>
    ''' <param name="errDetails">Details about what or why the error happened</param>
    Public Sub ShowExtError(Optional ByVal errDescr As String = "", Optional ByVal errDetails As String = "")
        ' Log the error at master log
        Log.WriteError(errDescr, "", errDetails, "")

        ' Show the error to the user
        Dim ed As New ExtError
        ed.Text = My.Resources.strings.EXTERR_TITLE
        ed.DetailsButton.Text = My.Resources.strings.EXTERR_DETAILSBTN + " >>"
        ed.ErrDescription.Text = IIf(errDescr <> "", _
                                    errDescr, _
                                    My.Resources.strings.EXTERR_DESCR)
        ' The two carriage returns leave a blank line before the instructions.
        ed.ErrDescription.Text = ed.ErrDescription.Text + Chr(13) + Chr(13) + My.Resources.strings.EXTERR_INSTR
        ed.ErrDetails.Text = errDetails

        ed.ShowDialog()
    End Sub

    Private Function FolderSize(ByVal dir As String) As Long
        Return FolderSize(My.Computer.FileSystem.GetDirectoryInfo(dir))
    End Function

    ''' <summary>
    ''' Sums the byte lengths of all files in this folder and in every subfolder below it. An empty
    ''' tree gives 0.
    ''' </summary>
    Private Function FolderSize(ByVal dirInfo As DirectoryInfo) As Long
        Dim Folder As DirectoryInfo
        Dim totalbytes As Long = 0
        Dim F As FileInfo
        Dim Fs() As FileInfo = dirInfo.GetFiles()

        'Get each file size    
        For Each F In Fs
            totalbytes += F.Length
        Next

        'Recursive call to get each directory    
        For Each Folder In dirInfo.GetDirectories
            totalbytes += FolderSize(Folder)
        Next
        Return totalbytes
    End Function

End Module
