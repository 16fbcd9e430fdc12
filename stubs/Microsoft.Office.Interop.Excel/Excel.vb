' Stand-in for the spreadsheet host's object model (Microsoft.Office.Interop.Excel): the
' application that CreateObject("Excel.Application") finds by its ProgId, with its open
' workbooks. A workbook in Office Open XML is read, calculated and saved through EPPlus
' (OfficeOpenXml); saving writes a real file. The stand-in shows no window.
Imports System.Runtime.InteropServices
Imports OfficeOpenXml

Namespace Microsoft.Office.Interop.Excel

    <ComVisible(True), ProgId("Excel.Application"), Guid("00024500-0000-0000-C000-000000000046")>
    Public Class Application
        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True

        ''' <summary>Recalculates every formula of every open workbook.</summary>
        Public Sub CalculateFullRebuild()
            For Each wb As Workbook In Workbooks
                wb.Calculate()
            Next
        End Sub

        ''' <summary>The stand-in runs no asynchronous queries: nothing to wait for.</summary>
        Public Sub CalculateUntilAsyncQueriesDone()
        End Sub

        ''' <summary>Closes every workbook without saving.</summary>
        Public Sub Quit()
            For Each wb As Workbook In Workbooks
                wb.Close(False)
            Next
        End Sub
    End Class

    Public Class Workbooks
        Implements IEnumerable

        Private ReadOnly items As New List(Of Workbook)

        Friend Sub New(app As Application)
            Parent = app
        End Sub

        Public ReadOnly Property Parent As Application

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Workbook
            Get
                If TypeOf Index Is String Then Return items.First(Function(w) String.Equals(w.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Return items(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>Opens a file; a missing file throws. An Office Open XML workbook is read
        ''' with EPPlus; another spreadsheet file is kept as it is.</summary>
        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            Dim full = IO.Path.GetFullPath(Filename)
            If Not IO.File.Exists(full) Then Throw New IO.FileNotFoundException("The workbook " & Filename & " was not found.", full)
            Dim wb As New Workbook(Me, full)
            items.Add(wb)
            Return wb
        End Function

        ''' <summary>A new empty workbook, not yet saved.</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New Workbook(Me, Nothing)
            items.Add(wb)
            Return wb
        End Function

        Friend Sub Remove(wb As Workbook)
            items.Remove(wb)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly owner As Workbooks
        Private package As ExcelPackage

        Friend Sub New(owner As Workbooks, path As String)
            Me.owner = owner
            FullName = If(path, "Book" & (owner.Count + 1))
            If path Is Nothing Then
                package = New ExcelPackage()
                package.Workbook.Worksheets.Add("Sheet1")
            ElseIf IsOpenXml(path) Then
                package = New ExcelPackage(New IO.FileInfo(path))
            End If
        End Sub

        Private Shared Function IsOpenXml(path As String) As Boolean
            Using s = IO.File.OpenRead(path)
                Return s.Length > 4 AndAlso s.ReadByte() = &H50 AndAlso s.ReadByte() = &H4B
            End Using
        End Function

        Public Property FullName As String

        Public ReadOnly Property Name As String
            Get
                Return IO.Path.GetFileName(FullName)
            End Get
        End Property

        Public Property Saved As Boolean = True

        Friend Sub Calculate()
            If package IsNot Nothing Then
                package.Workbook.Calculate()
                Saved = False
            End If
        End Sub

        ''' <summary>Recalculates the workbook (the stand-in has no external data to refresh).</summary>
        Public Sub RefreshAll()
            Calculate()
        End Sub

        Public Sub Save()
            If package Is Nothing Then Return
            package.Save()
            Saved = True
        End Sub

        ''' <summary>Writes the workbook to the file named, as Office Open XML.</summary>
        Public Sub SaveAs(Filename As Object, Optional FileFormat As Object = Nothing)
            Dim target = IO.Path.GetFullPath(CStr(Filename))
            If package Is Nothing Then
                IO.File.Copy(FullName, target, True)
            Else
                package.SaveAs(New IO.FileInfo(target))
            End If
            FullName = target
            Saved = True
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso Not TypeOf SaveChanges Is System.Reflection.Missing AndAlso CBool(SaveChanges) Then
                If Filename IsNot Nothing AndAlso Not TypeOf Filename Is System.Reflection.Missing Then SaveAs(Filename) Else Save()
            End If
            If package IsNot Nothing Then package.Dispose()
            package = Nothing
            owner.Remove(Me)
        End Sub
    End Class

End Namespace
