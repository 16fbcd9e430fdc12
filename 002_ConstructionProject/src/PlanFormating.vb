''' <summary>
''' Builds the parts of an Excel exchange sheet used to assign project resources to tasks. ResPart
''' lists resources grouped by their outline code hierarchy and fills the named ranges ResUID,
''' ResrsNames, ResrsNamesForAssg, MLables and Role1..RoleN, ending with a hidden row that holds 1
''' in every Role column. ResSelectPart writes helper rows that MATCH the first 1 in each Role range
''' and look up that row's UID, name and label. SelectedResourcesPart writes per-role header
''' formulas that read those helper rows through the Assignments and MLables_Asg names, plus
''' per-role data columns with a SUM below each. ResTotalsPart adds a column whose cells take a
''' drop-down list from ResrsNamesForAssg, so the parts are linked only through shared range names.
''' </summary>
Public Class SelectedResourcesPart
    Inherits ExchangeFormPart
    ''' <summary>
    ''' Number of data rows written under each role column; detSize is added to it when
    ''' SetDetalisation has been called.
    ''' </summary>
    Private numOfTasks As Integer = 0
    Private nRoles As Integer = 10
    Private fixedDet As Boolean = False
    ''' <summary>
    ''' Extra rows per column; it stays -1 until SetDetalisation sets it and is only read while
    ''' fixedDet is True.
    ''' </summary>
    Private detSize As Integer = -1
    Private detTaskUid As Integer = -1
    ''' <summary>
    ''' Writes one header cell per role, left to right, each tied to a new named range Role i, and
    ''' leaves coors.x on the last column written.
    ''' </summary>
    Public Sub InsertHeaderInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim clmn As ExcelDocument.XCell
        For i As Integer = 1 To nRoles
            Dim namedRange As New ExcelDocument.NamedRange("Role" & i.ToString)
            sheet.NamedRanges.Add(namedRange)
            clmn = WriteHeaderCell(sheet, coors, "", namedRange, stylesColumOutlineLevelIndexes.sHDR, ExcelDocument.XCell.XCellType.ct_String)
            ' Shows the i-th Assignments value followed by the i-th MLables_Asg label in brackets;
            ' with an empty label the text "Name () " becomes "Name  " because the SUBSTITUTE
            ' removes the empty brackets.
            clmn.Formula = "SUBSTITUTE(CONCATENATE(INDEX(Assignments," & i.ToString & "), "" ("", INDEX(MLables_Asg," & i.ToString & "), "") ""), ""()"", """")"
            SetColumnOutline(clmn, 1, True, True)
            clmn.Column.Width = 50
            coors.x += 1
        Next
        ' Undoes the final increment so coors.x points at the last role column; with nRoles = 3
        ' starting at x = 5, columns 5 to 7 are written and x ends at 7.
        coors.x -= 1
    End Sub
    ''' <summary>
    ''' For each role, fills one column of blank cells starting at the same first row, registers
    ''' them as Role i Data, then writes a SUM of that range in the cell just below.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim firstRow As Integer = coors.y
        Dim clmn As ExcelDocument.XCell
        ' IIf returns Object, so CInt is needed; for example 20 tasks with detSize 5 give 25 data
        ' rows and the SUM lands 25 rows below firstRow.
        Dim rows As Integer = numOfTasks + CInt(IIf(fixedDet, detSize, 0))
        For i As Integer = 1 To nRoles
            ' Each column restarts at firstRow; after the last column coors.y is left on the SUM
            ' row.
            coors.y = firstRow
            Dim namedRange As New ExcelDocument.NamedRange("Role" & i.ToString & "Data")
            sheet.NamedRanges.Add(namedRange)
            For j As Integer = 1 To rows
                clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", namedRange)
                coors.y += 1
            Next
            ' The range is finalized only after all of its cells were added; the SUM cell is
            ' written without the range so it is not part of what it sums.
            namedRange.SolidRange()
            clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "")
            clmn.Formula = "SUM(" & namedRange.Name & ")"
            coors.x += 1
        Next
        coors.x -= 1
    End Sub
    Public Sub New(ByVal NumberOfTasks As Integer, ByVal numberOfRoles As Decimal)
        numOfTasks = NumberOfTasks
        nRoles = numberOfRoles
    End Sub
    ''' <summary>
    ''' Must run before InsertInto, because the row count is computed when InsertInto runs.
    ''' </summary>
    Public Sub SetDetalisation(taskUid As Integer, size As Integer)
        fixedDet = True
        detSize = size
        detTaskUid = taskUid
    End Sub
End Class
Public Class ResSelectPart
    Inherits ExchangeFormPart
    ''' <summary>
    ''' Only NumOfNewAssignColumns is read from these settings, the same value ResPart uses, so both
    ''' parts produce the same number of role columns.
    ''' </summary>
    Private resColumnsSettings As ExchangeSchema.ResColumns
    Private nRoles As Integer = 10
    ''' <summary>
    ''' Writes four stacked rows, each with a label cell, a two-column gap and nRoles formula cells;
    ''' the first role cell is at x + 3 because coors.x grows by 2 and then by 1 before each cell.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim uidClmn As New ExcelDocument.NamedRange("ResUID_clmn")
        Dim assgClmn As New ExcelDocument.NamedRange("Assignments")
        Dim rnClmn As New ExcelDocument.NamedRange("MLables_Asg")
        Dim x As Integer = coors.x
        Dim clmn As ExcelDocument.XCell
        clmn = WriteCell(sheet, coors, My.Resources.strings.MSExcel_Formula_MATCH, ExcelDocument.XCell.XCellType.ct_String, stylesColummStyleIndexes.sSUM)
        ' Hides the MATCH row, which only feeds the three rows below it.
        clmn.Row.Hidden = True
        coors.x += 2
        For i As Integer = 1 To nRoles
            coors.x += 1
            clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "")
            ' Returns the position of the first cell holding 1 in role column i; ResPart ends each
            ' Role range with a 1, so when no resource row is marked the match falls on its hidden
            ' "[Role]" row.
            clmn.Formula = "MATCH(1,Role" & i.ToString & ",0)"
        Next
        coors.y += 1
        'Uidы
        coors.x = x
        clmn = WriteCell(sheet, coors, "UID", ExcelDocument.XCell.XCellType.ct_String, stylesColummStyleIndexes.sSUM)
        coors.x += 2
        For i As Integer = 1 To nRoles
            coors.x += 1
            clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", uidClmn)
            ' R[-1] is the MATCH row, so this takes the UID at the matched position.
            clmn.Formula = "INDEX(ResUID,R[-1]C[0])"
        Next
        coors.y += 1
        'Assignments
        coors.x = x
        clmn = WriteCell(sheet, coors, "Assignments", ExcelDocument.XCell.XCellType.ct_String, stylesColummStyleIndexes.sSUM)
        coors.x += 2
        For i As Integer = 1 To nRoles
            coors.x += 1
            clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", assgClmn)
            ' R[-2] is again the MATCH row; TRIM removes the indentation spaces ResPart puts
            ' before names, and the text Role is replaced with the value two rows below, so the
            ' "[Role]" placeholder becomes that value in brackets.
            clmn.Formula = "SUBSTITUTE(TRIM(INDEX(ResrsNames,R[-2]C[0])),""Role"",R[2]C[0])"
        Next
        coors.y += 1
        'multilevel_lables
        coors.x = x
        clmn = WriteCell(sheet, coors, "MLables", ExcelDocument.XCell.XCellType.ct_String, stylesColummStyleIndexes.sSUM)
        coors.x += 2
        For i As Integer = 1 To nRoles
            coors.x += 1
            clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", rnClmn)
            ' R[-3] points back to the MATCH row, giving the unit label of the matched resource.
            clmn.Formula = "INDEX(MLables,R[-3]C[0])"
        Next

        ' The ranges are finalized and registered only after all role cells exist; the i-th cell
        ' of Assignments and MLables_Asg is what SelectedResourcesPart reads for role i.
        uidClmn.SolidRange()
        assgClmn.SolidRange()
        rnClmn.SolidRange()

        sheet.NamedRanges.Add(uidClmn)
        sheet.NamedRanges.Add(assgClmn)
        sheet.NamedRanges.Add(rnClmn)
    End Sub
    Public Sub New(ByVal resColumnsSettings As ExchangeSchema.ResColumns)
        Me.resColumnsSettings = resColumnsSettings
        nRoles = resColumnsSettings.NumOfNewAssignColumns
    End Sub
End Class
Public Class ResPart
    Inherits ExchangeFormPart
    Private exportedRes As List(Of MSProject.Resource)
    Private exportedTasks As List(Of MSProject.Task)
    ''' <summary>
    ''' Maps an outline code full name to that group's resources sorted by name; a Nothing value
    ''' marks an ancestor group that gets a header row but has no resources of its own.
    ''' </summary>
    Private rbs As New SortedDictionary(Of String, SortedDictionary(Of String, MSProject.Resource))
    Private nRoles As Integer = 10
    Private resColumnsSettings As ExchangeSchema.ResColumns
    ''' <summary>
    ''' Lookup table entries of resource outline code 1, keyed by FullName; a key of rbs that is not
    ''' found here gets no group header row.
    ''' </summary>
    Private rbsLookup As New Dictionary(Of String, MSProject.LookupTableEntry)

    ''' <summary>
    ''' Writes the UID, name and label headers followed by Resource1..ResourceN, leaving coors.x on
    ''' the last header column.
    ''' </summary>
    Public Sub InsertHeaderInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        WriteCell(sheet, coors, My.Resources.strings.EXCEL_UID, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sHDR)
        coors.x += 1
        WriteCell(sheet, coors, My.Resources.strings.EXCEL_RESNAME, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sHDR)
        coors.x += 1
        WriteCell(sheet, coors, "MLables", ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sHDR)
        For i As Integer = 1 To nRoles
            coors.x += 1
            WriteCell(sheet, coors, "Resource" & i.ToString, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sHDR)
        Next
    End Sub
    ''' <summary>
    ''' Walks rbs in key order, writing a group row for each known outline entry and then one row
    ''' per resource, then a hidden closing row; every row adds cells to the ResUID, ResrsNames,
    ''' MLables and Role i ranges so the ranges stay aligned row by row.
    ''' </summary>
    Public Sub InsertInto(ByVal sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        If exportedRes Is Nothing Then Exit Sub
        Dim x As Integer = coors.x
        ' Spaces of indentation per outline level; for example a level 3 entry gets outlineLevel 2
        ' and an 8-space prefix.
        Dim dividingInterval As Integer = 4
        Dim SetSUMStyle As String = ""

        Dim uidRangeForValidation As New ExcelDocument.NamedRange("ResUID")
        sheet.NamedRanges.Add(uidRangeForValidation)
        Dim resrNmRangeForValidation As New ExcelDocument.NamedRange("ResrsNames")
        sheet.NamedRanges.Add(resrNmRangeForValidation)
        ' Not registered here; it is added at the end only if it received cells, and it never
        ' receives the "[Role]" placeholder.
        Dim resrNmRangeForValidationAsg As New ExcelDocument.NamedRange("ResrsNamesForAssg")
        Dim mLablsRangeForValidation As New ExcelDocument.NamedRange("MLables")
        sheet.NamedRanges.Add(mLablsRangeForValidation)
        Dim rolesRngs As New Dictionary(Of Integer, ExcelDocument.NamedRange)
        For i As Integer = 1 To nRoles
            Dim asgRNsRange As New ExcelDocument.NamedRange("Role" & i.ToString)
            rolesRngs.Add(i, asgRNsRange)
            sheet.NamedRanges.Add(asgRNsRange)
        Next
        Dim outlineLevel As Integer = 0
        For Each pair In rbs
            Dim rbs As String = pair.Key
            Dim clmn As ExcelDocument.XCell
            If rbsLookup.ContainsKey(rbs) Then
                coors.x = x
                SetSUMStyle = stylesColummStyleIndexes.sSUM
                Dim entry As MSProject.LookupTableEntry = rbsLookup(rbs)
                ' Level 1 maps to outline level 0; the clamp keeps lower levels from going
                ' negative.
                outlineLevel = entry.Level - 1
                If outlineLevel < 0 Then
                    outlineLevel = 0
                End If
                ' Group rows get a blank UID, so positions in ResUID still match positions in
                ' ResrsNames.
                WriteCell(sheet, coors, "", ExcelDocument.XCell.XCellType.ct_Number, stylesColumOutlineLevelIndexes.sROWHDR & SetSUMStyle, uidRangeForValidation)
                coors.x += 1
                clmn = WriteCell(sheet, coors, Space(outlineLevel * dividingInterval) & entry.Name, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK & SetSUMStyle, resrNmRangeForValidation)
                resrNmRangeForValidationAsg.AddPart(New ExcelDocument.CellsRange(clmn.Sheet.Name, clmn.Coors))
                clmn.Row.outlineLevel = outlineLevel
                coors.x += 1
                WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK, mLablsRangeForValidation)
                For i As Integer = 1 To nRoles
                    coors.x += 1
                    WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", rolesRngs(i))
                Next
            Else
                ' Without a lookup entry no group row is written: y is stepped back so the first
                ' resource lands on the current row, and outlineLevel becomes 0 after the
                ' increment below.
                coors.y -= 1
                outlineLevel = -1
            End If

            If Not pair.Value Is Nothing Then
                ' Resources sit one level below their group; under a level 2 entry they get
                ' outline level 2 and 8 spaces.
                outlineLevel += 1
                For Each resPair In pair.Value
                    ' y advances before each resource, so coors.y ends on the last written row and
                    ' the step after the If moves it to a fresh row.
                    coors.y += 1
                    Dim res As MSProject.Resource = resPair.Value
                    coors.x = x
                    SetSUMStyle = ""
                    WriteCell(sheet, coors, res.UniqueID, ExcelDocument.XCell.XCellType.ct_Number, stylesColumOutlineLevelIndexes.sROWHDR & SetSUMStyle, uidRangeForValidation)
                    coors.x += 1
                    clmn = WriteCell(sheet, coors, Space(outlineLevel * dividingInterval) & res.Name, ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK & SetSUMStyle, resrNmRangeForValidation)
                    resrNmRangeForValidationAsg.AddPart(New ExcelDocument.CellsRange(clmn.Sheet.Name, clmn.Coors))
                    coors.x += 1
                    clmn.Row.outlineLevel = outlineLevel
                    ' Work resources are labelled "часы"; other resource types use their
                    ' MaterialLabel.
                    WriteCell(sheet, coors, IIf(res.Type = MSProject.PjResourceTypes.pjResourceTypeWork, "часы", res.MaterialLabel), ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK, mLablsRangeForValidation)
                    For i As Integer = 1 To nRoles
                        coors.x += 1
                        WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "", rolesRngs(i))
                    Next
                Next
            End If
            coors.y += 1
        Next
        ' Closing row with a blank UID, the hidden "[Role]" name and a 1 in every role column,
        ' which gives the MATCH formulas in ResSelectPart a default hit.
        coors.x = x
        Dim cell As ExcelDocument.XCell
        WriteCell(sheet, coors, "", ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK, uidRangeForValidation)
        coors.x += 1
        cell = WriteCell(sheet, coors, "[Role]", ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK, resrNmRangeForValidation)
        cell.Row.Hidden = True
        coors.x += 1
        WriteCell(sheet, coors, "", ExcelDocument.XCell.XCellType.ct_String, stylesColumOutlineLevelIndexes.sTASK, mLablsRangeForValidation)
        For i As Integer = 1 To nRoles
            coors.x += 1
            cell = WriteCell(sheet, coors, 1, ExcelDocument.XCell.XCellType.ct_Number, stylesColummStyleIndexes.sNUM, rolesRngs(i))
        Next
        coors.y += 1

        uidRangeForValidation.SolidRange()
        resrNmRangeForValidation.SolidRange()
        ' Only group and resource names were added to this range, so the validation list excludes
        ' the placeholder; it is registered only when at least one name exists.
        If resrNmRangeForValidationAsg.Parts.Count > 0 Then
            resrNmRangeForValidationAsg.SolidRange()
            sheet.NamedRanges.Add(resrNmRangeForValidationAsg)
        End If
        mLablsRangeForValidation.SolidRange()
        For i As Integer = 1 To nRoles
            rolesRngs(i).SolidRange()
        Next
    End Sub
    ''' <summary>
    ''' Builds rbs from the exported resources: loads the lookup table of resource outline code 1,
    ''' narrows the resources by block group and ResGroup, and adds every ancestor entry of each
    ''' used code so group rows exist for the whole chain.
    ''' </summary>
    Public Sub New(ByVal exportedRes As List(Of MSProject.Resource), exportedTasks As List(Of MSProject.Task), resColumnsSettings As ExchangeSchema.ResColumns)
        Me.exportedTasks = exportedTasks
        Me.exportedRes = exportedRes
        Me.resColumnsSettings = resColumnsSettings
        nRoles = resColumnsSettings.NumOfNewAssignColumns
        If Not exportedRes Is Nothing Then
            Dim olCode As MSProject.OutlineCode = Nothing
            ' Takes the first outline code of the active project whose field is resource outline
            ' code 1; without one, rbsLookup stays empty and no group rows are written.
            For Each oc As MSProject.OutlineCode In PPInterop.application.ActiveProject.OutlineCodes
                If oc.FieldID = MSProject.PjCustomField.pjCustomResourceOutlineCode1 Then
                    olCode = oc
                    Exit For
                End If
            Next
            If Not olCode Is Nothing Then
                Dim lkT As MSProject.LookupTable = olCode.LookupTable
                For Each lkE As MSProject.LookupTableEntry In lkT
                    rbsLookup.Add(lkE.FullName, lkE)
                Next
            End If
            ' Collects each distinct resource unique ID from the assignments of the exported
            ' tasks.
            Dim exportedTasksUIDs As New List(Of Integer)

            For Each tsk As MSProject.Task In exportedTasks
                For Each assgn As MSProject.Assignment In tsk.Assignments
                    If Not exportedTasksUIDs.Contains(assgn.ResourceUniqueID) Then
                        exportedTasksUIDs.Add(assgn.ResourceUniqueID)
                    End If
                Next
            Next

            Dim blkGroup As String = ""
            ' The block group is the first non-empty value of that field on a summary task,
            ' checked only when the field ID is positive.
            If SM.BlockResourceGroup_FieldId > 0 Then
                For Each t As MSProject.Task In exportedTasks
                    If t.Summary Then
                        Dim b As String = t.GetField(SM.BlockResourceGroup_FieldId)
                        If b <> "" Then
                            blkGroup = b
                            Exit For
                        End If
                    End If
                Next
            End If
            For Each res As MSProject.Resource In exportedRes
                If blkGroup <> "" AndAlso Not res.OutlineCode1.StartsWith(blkGroup) Then
                    Continue For
                End If
                ' When ResGroup is set, only resources of exactly that group are kept.
                If Not resColumnsSettings.ResGroup Is Nothing And res.Group <> resColumnsSettings.ResGroup Then Continue For
                Dim rno As String = res.OutlineCode1 'Берет только уровень
                ' The first resource for a code creates its bucket and adds each ancestor as a
                ' Nothing entry; for a level 3 code "A.B.C" this adds "A.B" and then "A".
                If Not rbs.ContainsKey(rno) Then
                    rbs.Add(rno, New SortedDictionary(Of String, MSProject.Resource))
                    If rbsLookup.ContainsKey(rno) Then
                        Dim rbsLE As MSProject.LookupTableEntry = rbsLookup(rno)
                        If rbsLE.Level > 1 Then
                            rbsLE = rbsLE.ParentEntry
                        Else
                            rbsLE = Nothing
                        End If
                        While Not rbsLE Is Nothing
                            If Not rbs.ContainsKey(rbsLE.FullName) Then
                                rbs.Add(rbsLE.FullName, Nothing)
                            End If
                            If rbsLE.Level > 1 Then
                                rbsLE = rbsLE.ParentEntry
                            Else
                                rbsLE = Nothing
                            End If
                        End While
                    End If
                ElseIf rbs(rno) Is Nothing Then
                    rbs(rno) = New SortedDictionary(Of String, MSProject.Resource)
                End If
                ' Resources are keyed by name, so for duplicate names only the first one is kept.
                If Not rbs(rno).ContainsKey(res.Name) Then
                    rbs(rno).Add(res.Name, res)
                End If
            Next
        End If
    End Sub
End Class
Public Class ResTotalsPart
    Inherits ExchangeFormPart
    Private schema As ExchangeSchema
    Private numOfTasks As Integer = 0
    Private numOfRes As Integer = 0
    ''' <summary>
    ''' Position of the header cell, recorded by InsertHeaderInto and used as the absolute row in
    ''' the formula built by InsertAssignedResColumn.
    ''' </summary>
    Private hdrCoors As New ExcelDocument.Coordinates(0, 0)
    Private fixedDet As Boolean = False
    Private detSize As Integer = -1
    Private detTaskUid As Integer = -1

    Public Sub New(ByVal NumberOfTasks As Integer, ByVal NumberOfResources As Integer, ByVal schema As ExchangeSchema)

        numOfTasks = NumberOfTasks
        numOfRes = NumberOfResources
        Me.schema = schema
    End Sub

    ''' <summary>
    ''' Unless CloudsCompatibility is set, fills one column with rows blank cells and attaches a
    ''' single list validation over them that takes its values from ResrsNamesForAssg.
    ''' </summary>
    Public Sub InsertInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        Dim dtacoors As ExcelDocument.Coordinates = coors
        If schema.CloudsCompatibility = False Then
            Dim rows As Integer = numOfTasks + CInt(IIf(fixedDet, detSize, 0))
            For j As Integer = 1 To rows
                WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "")
                coors.y += 1
            Next
            Dim dtarnge As ExcelDocument.Range = Nothing
            ' With zero rows no range exists, so no validation is added.
            If rows > 0 Then
                dtarnge = New ExcelDocument.Range(dtacoors.x, dtacoors.y, dtacoors.x, coors.y - 1)
            End If
            If Not dtarnge Is Nothing Then
                Dim sqref As String = "R" & dtarnge.yMin.ToString & "C" & dtarnge.xMin.ToString
                ' A single cell gives just "R10C7"; cells 10 to 34 in column 7 give "R10C7:R34C7".
                If dtarnge.xMin < dtarnge.xMax Or dtarnge.yMin < dtarnge.yMax Then
                    sqref &= ":R" & dtarnge.yMax.ToString & "C" & dtarnge.xMax.ToString
                End If
                Dim dtVl As New ExcelDocument.XDataValidation
                dtVl.type = ExcelDocument.XDataValidation.XDataValidationType.dvt_List
                dtVl.sqref = sqref
                dtVl.coors = New ExcelDocument.Coordinates(dtacoors.x, dtacoors.y)
                dtVl.allowBlank = True
                dtVl.showErrorMessage = True
                dtVl.showInputMessage = True
                dtVl.formula1 = "ResrsNamesForAssg"
                sheet.dataValidations.Add(dtVl)
            End If
        End If
    End Sub

    Public Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        If schema.CloudsCompatibility = False Then
            ' Saved before the header is written so later formulas can point at this header row.
            hdrCoors = New ExcelDocument.Coordinates(coors.x, coors.y)
            InsertHeaderInto(sheet, coors, "Назначить ресурс", "AssignResColumn")
        End If
    End Sub

    Private Sub InsertHeaderInto(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, hdr As String, rangeName As String)
        Dim r As New ExcelDocument.NamedRange(rangeName)
        sheet.NamedRanges.Add(r)
        WriteHeaderCell(sheet, coors, hdr, r, stylesColumOutlineLevelIndexes.sHDR, ExcelDocument.XCell.XCellType.ct_String)
    End Sub

    ''' <summary>
    ''' Writes the same R1C1 formula into every row; its relative references make each copy read its
    ''' own row.
    ''' </summary>
    Private Sub InsertFormulaCells(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates, formula As String)
        Dim rows As Integer = numOfTasks + CInt(IIf(fixedDet, detSize, 0))
        For j As Integer = 1 To rows
            Dim clmn = WriteCell(sheet, coors, Nothing, ExcelDocument.XCell.XCellType.ct_String, "")
            clmn.Formula = formula
            coors.y += 1
        Next
    End Sub
    ''' <summary>
    ''' Builds one CONCATENATE with an IF per resource column i, reading column C[i+1] in the same
    ''' row; when that cell is non-empty and above 0, the header text from row hdrCoors.y of that
    ''' column is appended with ";".
    ''' </summary>
    Private Sub InsertAssignedResColumn(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        'Colum: Назначить ресурс
        Dim firstCellFormula = ""
        Dim codeCl As String
        codeCl = ""
        firstCellFormula &= "CONCATENATE("
        For i As Integer = 1 To numOfRes
            codeCl = "C[" & (i + 1).ToString & "]"
            firstCellFormula &= "IF(AND(R[0]" & codeCl & "<>"""",R[0]" & codeCl & ">0),CONCATENATE(R" & hdrCoors.y.ToString & codeCl & ","";""),""""),"
        Next
        ' Drops the trailing comma left by the loop and closes the CONCATENATE.
        firstCellFormula = firstCellFormula.Remove(firstCellFormula.Length - 1) & ")"

        InsertFormulaCells(sheet, coors, firstCellFormula)
    End Sub

    Private Sub InsertAssignmentsTotalColumn(sheet As ExcelDocument.XSheet, ByRef coors As ExcelDocument.Coordinates)
        'Colum: Итого назначено часов
        Dim firstCellFormula = "SUM(R[0]C[1]:R[0]C[" & numOfRes.ToString & "])"
        InsertFormulaCells(sheet, coors, firstCellFormula)
    End Sub

    ''' <summary>
    ''' Must be called before InsertInto or InsertFormulaCells, since both read fixedDet and detSize
    ''' when computing the row count.
    ''' </summary>
    Public Sub SetDetalisation(taskUid As Integer, size As Integer)
        fixedDet = True
        detSize = size
        detTaskUid = taskUid
    End Sub
End Class

''' <summary>
''' Pairs an assignment with a flag saying whether it belongs to a group.
''' </summary>
Public Class TaskAssigment
    Public Assigment As MSProject.Assignment
    Public IsInGroup As Boolean
    Public Sub New(assigment As MSProject.Assignment, isInGroup As Boolean)
        Me.Assigment = assigment
        Me.IsInGroup = isInGroup
    End Sub
End Class
