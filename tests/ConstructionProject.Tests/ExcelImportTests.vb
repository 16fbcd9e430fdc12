Imports System.Windows.Forms
Imports ConstructionProject
Imports DocumentFormat.OpenXml.Packaging
Imports OX = DocumentFormat.OpenXml.Spreadsheet
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The Excel import jobs run by their ids through CallbackRegistrator on a workbook that the
''' matching export job wrote from the example project and a user then changed.
''' </summary>
Public Class ExcelImportTests
    Implements IDisposable

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "ExcelImportTests_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly saved As New Dictionary(Of String, Byte())

    Public Sub New()
        StartAddIn()
        Directory.CreateDirectory(dir)
        ' The exchange-form schema and an open period, as the schema editor and the period
        ' editor write them; the user's own files are put back afterwards.
        Keep(SM.ExcelSchemasPath, SchemaXml)
        Keep(SM.TimesheetPeriodsFile, PeriodsXml)
        BulkOfPeriods.Reload()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        For Each kept In saved
            If kept.Value Is Nothing Then File.Delete(kept.Key) Else File.WriteAllBytes(kept.Key, kept.Value)
        Next
        BulkOfPeriods.Reload()
        Directory.Delete(dir, True)
    End Sub

    ''' <summary>
    ''' Export to a file, change a task's name, Text1 and duration in the workbook, import the
    ''' file: the open project's task takes the three values.
    ''' </summary>
    <Fact>
    Public Sub FileImportChangesTheTaskValuesEditedInTheExportedWorkbook()
        OpenExample(dir)
        App.ActiveProject.CurrentDate = Date.Today
        Dim target = Path.Combine(dir, "out.xlsx")
        Dim seen = Run("Excel_ExportToFile", Answer(target))
        Dim written = Directory.GetFiles(dir, "*.xlsx").Single()
        Edit(written, "Excavation", "Trenching", "Ground", 4)

        seen.AddRange(Run("Excel_ImportFromFile", Answer(written)))

        Dim t = App.ActiveProject.Tasks.Item(2)
        Assert.True("Trenching" = CStr(t.Name), String.Join("; ", seen))
        Assert.Equal("Ground", CStr(t.Text1))
        Assert.Equal(4 * 480.0, CDbl(t.Duration))
        ' The rows the user left as they were leave their tasks as they were.
        Assert.Equal({"Concrete footings", "2400"}, {CStr(App.ActiveProject.Tasks.Item(3).Name), CStr(App.ActiveProject.Tasks.Item(3).Duration)})
    End Sub

#Region "Harness"
    Private Const SchemaXml As String =
        "<Schemas><Schema ID=""Tasks""><Entity type=""Task"" name=""TS""><Fields>" &
        "<Field name=""Unique ID"" cfName=""Unique ID"" type=""Number"" style=""sROsNUM"" toLoad=""False"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Name"" cfName=""Name"" type=""String"" style=""sTXT"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Text1"" cfName=""Text1"" type=""String"" style=""sTXT"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "<Field name=""Duration"" cfName=""Duration"" type=""Number"" style=""sDUR"" toLoad=""True"" SummaryRows=""True"" Enterprize=""False"" />" &
        "</Fields><FileFormat Type=""OpenXml"" />" &
        "<TSData><ShowTSData>False</ShowTSData><PlanDataType>0</PlanDataType><Period Dimension=""Week"" Type=""Entire"" /><ShowFact>False</ShowFact></TSData>" &
        "<Finance><Show>False</Show><DiscountRate>0</DiscountRate></Finance><Detalisation><Show>False</Show><Type /><Size>0</Size></Detalisation>" &
        "<Synchronization><SyncCode>Unique ID</SyncCode><LoadNew>False</LoadNew></Synchronization>" &
        "<Template useTemplate=""False"" path="""" /><BootPriority>0</BootPriority><TimeVisible>False</TimeVisible><MoveToArchive>False</MoveToArchive>" &
        "</Entity></Schema></Schemas>"

    Private Shared ReadOnly Property PeriodsXml As String
        Get
            Return "<Periods><Periods><Guid>" & Guid.NewGuid().ToString() & "</Guid><PeriodLabel>1</PeriodLabel>" &
                $"<StartDate>{Date.Today.AddDays(-10):s}</StartDate><EndDate>{Date.Today.AddDays(20):s}</EndDate><Closed>false</Closed></Periods></Periods>"
        End Get
    End Property

    Private Sub Keep(file As String, text As String)
        saved(file) = If(IO.File.Exists(file), IO.File.ReadAllBytes(file), Nothing)
        IO.File.WriteAllText(file, text)
    End Sub

    ''' <summary>The user's part: the schema "Tasks", the file, OK to messages and the import preview.</summary>
    Private Shared Function Answer(fileName As String) As Action(Of Form)
        Return Sub(f)
                   If TypeOf f Is SelectSchema Then
                       CType(f, SelectSchema).tsbSendSchema.PerformClick()
                   ElseIf TypeOf f Is LoadFromExcelXML Then
                       Click(f, "OK_Button")
                   ElseIf FileDialogOf(f) IsNot Nothing Then
                       ChooseFile(f, fileName)
                   ElseIf f.GetType().Name = "MessageBoxForm" Then
                       f.DialogResult = DialogResult.OK
                   Else
                       If TypeOf f Is FeedBack Then Console.WriteLine(Bugs.LastException)
                       f.DialogResult = DialogResult.Cancel
                   End If
               End Sub
    End Function

    ''' <summary>
    ''' Changes the name, Text1 and duration (days) in the row of the task named taskName, as a
    ''' user does in the spreadsheet: new texts go to the shared strings.
    ''' </summary>
    Private Shared Sub Edit(workbook As String, taskName As String, newName As String, newText As String, days As Double)
        Using pkg As SpreadsheetDocument = SpreadsheetDocument.Open(workbook, True)
            Dim strings = pkg.WorkbookPart.SharedStringTablePart.SharedStringTable
            Dim cells = pkg.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of OX.Cell)().ToList()
            Dim textOf = Function(c As OX.Cell) If(c.DataType Is Nothing, c.CellValue?.Text, strings.ChildElements(CInt(c.CellValue.Text)).InnerText)
            Dim row = cells.First(Function(c) textOf(c) = taskName).CellReference.Value.TrimStart("ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray())
            Dim cellOf = Function(title As String) cells.First(Function(c) c.CellReference.Value = cells.First(Function(h) textOf(h) = title).CellReference.Value.TrimEnd("0123456789".ToCharArray()) & row)
            For Each change In {("Name", newName), ("Text1", newText)}
                strings.AppendChild(New OX.SharedStringItem(New OX.Text(change.Item2)))
                cellOf(change.Item1).DataType = OX.CellValues.SharedString
                cellOf(change.Item1).CellValue = New OX.CellValue(CStr(strings.ChildElements.Count - 1))
            Next
            cellOf("Duration").DataType = Nothing
            cellOf("Duration").CellValue = New OX.CellValue(days.ToString(Globalization.CultureInfo.InvariantCulture))
        End Using
    End Sub
#End Region
End Class
