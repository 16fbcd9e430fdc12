' Reads estimate files in the ARPS text format, where each line is a '#'-separated record whose
' first field is a numeric record type, and turns them into loader records or into a document
' tree. The constructor opens a StreamReader on the file. IsSourceFormatOk, also reached through
' FindSmeta, picks code page 866 or 1251 from the header and reopens that reader when needed.
' ReadFields yields one logical record and joins continuation lines. ReadNext wraps that record
' into a nested record class, while LoadARPS builds chapters, positions, assignments, coefficients
' and limited costs, tracking which scope each belongs to. The nested classes' shared Init methods
' map field indices to properties and are reached through the Init overrides.
Namespace Smeta

    Friend Class ARPS
        Inherits ARPSScheme.Loader

#Region "Fields"

        ''' <summary>
        ''' Separator for every split in this class, passed to String.Split as a one-element char
        ''' array, so empty fields between adjacent separators are kept as empty strings.
        ''' </summary>
        Public Shared ReadOnly Separator As Char() = {"#"}
        ''' <summary>
        ''' Shared by all instances and by the static counters; it starts at 866 and is overwritten
        ''' by IsSourceFormatOk with whichever of 866 or 1251 matched the header, so it affects
        ''' readers opened later by any instance.
        ''' </summary>
        Public Shared _CodePage As Integer = 866

#End Region

#Region "Parse records from ARPS-file"
        ''' <summary>
        ''' Zero-based sequence number stamped on each record by ReadNext; it counts logical
        ''' records, so joined continuation lines and skipped non-numeric lines do not advance it.
        ''' </summary>
        Private currentLine As Integer = 0
        ''' <summary>
        ''' One reader is advanced by ReadFields, ReadNext and LoadARPS alike, so calling more than
        ''' one of them on an instance splits the records between the callers.
        ''' </summary>
        Private sr As IO.StreamReader = Nothing
        ''' <summary>
        ''' Kept so IsSourceFormatOk can reread the whole file and reopen the reader with another
        ''' code page.
        ''' </summary>
        Private path As String
#End Region

#Region "Format check on read"
        ''' <summary>
        ''' Проверка измерения
        ''' </summary>
        ''' <param name="measure"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function checkMeasure(ByVal measure As String) As String
            ' Normalizes a unit of measure: a bare "м" becomes "метр", a value starting with a
            ' digit gets an "x" prefix, and the result is cut to 32 characters. The prefix is
            ' added before the cut, so "5" becomes "x5", while a 32-character value starting with
            ' a digit loses its last character. An empty string is returned unchanged.
            If measure.Length > 0 Then

                If measure = "м" Then
                    measure = "метр"
                End If

                If IsNumeric(measure(0)) Then
                    measure = "x" & measure
                End If

                If measure.Length > 32 Then
                    measure = measure.Substring(0, 32)
                End If

            End If

            Return measure
        End Function
#End Region

#Region "Parse tasks from file"
        ''' <summary>
        ''' Set True when ReadNext returns a Task record and reset to False at each Chapter record,
        ''' so it tells whether the current chapter has had a task yet.
        ''' </summary>
        Private firstTaskRead As Boolean = False
        ''' <summary>
        ''' Latest DocID record seen by ReadNext; stays Nothing until one is read.
        ''' </summary>
        Private currentDoc As DocumentID = Nothing

#End Region

        ''' <summary>
        ''' Passes the document to the base loader, remembers the path and opens the file at once,
        ''' so a missing file makes construction throw rather than a later read.
        ''' </summary>
        Public Sub New(ByVal path As String, Optional ByVal doc As ARPSDoc = Nothing)
            MyBase.New(doc)

            Me.path = path

            ' The reader uses whatever _CodePage holds when the object is built, is reopened if
            ' format detection picks another code page, and stays open until Close is called.
            sr = New IO.StreamReader(path, System.Text.Encoding.GetEncoding(_CodePage))
            ' Fills the delegate table with each nested class's shared Init, keyed by the integer
            ' slots below; slots not listed stay Nothing.
            initializers(1) = AddressOf StdID.Init
            initializers(3) = AddressOf DocumentID.Init
            initializers(10) = AddressOf Chapter.Init
            initializers(20) = AddressOf Position.Init
            initializers(30) = AddressOf Resource.Init
            initializers(25) = AddressOf Coeff.Init
            initializers(50) = AddressOf LimitCost.Init
            initializers(0) = AddressOf Comment.Init
        End Sub

        ''' <summary>
        ''' Returns the next logical record as its split fields, or Nothing at end of file. Lines
        ''' whose first field is not numeric, including blank lines, are skipped. A Resource record
        ''' with exactly four fields or a Task record with exactly five is treated as broken across
        ''' lines. The next physical line is appended with no separator in between and the whole
        ''' text is re-split, repeating until the count no longer matches.
        ''' </summary>
        Public Function ReadFields() As String()
            Dim line As String
            Dim fields As String()

            Do
                line = sr.ReadLine
                If line Is Nothing Then Return Nothing
                fields = line.Split(Separator)
            Loop While Not IsNumeric(fields(0))

            ' Example: a Resource line that ends inside its name splits into four fields.
            ' Appending the next line, which starts with the rest of the name and carries the
            ' remaining '#' fields, gives the full field count and ends the loop.
            Do
                Dim multiline As Boolean = False
                ' The type is read again on each pass because the joined line is re-split. Only
                ' Resource and Task records can continue onto further lines; every other type
                ' leaves multiline False and ends the loop.
                Select Case CInt(fields(0))
                    Case ARPSScheme.RecordType.Res
                        multiline = ARPS.Resource.MultilineFieldsExists(fields)
                    Case ARPSScheme.RecordType.Task
                        multiline = ARPS.Position.MultilineFieldsExists(fields)
                    Case ARPSScheme.RecordType.DocID
                    Case ARPSScheme.RecordType.Chapter
                    Case Else
                End Select

                If Not multiline Then Exit Do

                ' Nothing here means the file ended mid-record; the fields collected so far are
                ' returned rather than dropped.
                Dim nextLine As String = sr.ReadLine
                If nextLine Is Nothing Then Return fields
                line += nextLine
                fields = line.Split(Separator)
            Loop

            Return fields
        End Function

        ''' <summary>Чтение очередной строки из ARPS-файла</summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overloads Function ReadNext() As ARPSScheme.Record
            ' Wraps the next logical record in the nested class matching its type. An exception
            ' while building the typed record, for example from a short field array, falls back to
            ' a bare ARPSScheme.Record that carries only the type, so reading goes on past
            ' malformed lines. Unknown types get the same bare record.
            Dim fields As String() = ReadFields()
            If fields Is Nothing Then Return Nothing

            ' fields(0) is numeric here because ReadFields skips every other line.
            Dim rt As Integer = CInt(fields(0))
            Dim r As ARPSScheme.Record
            Try
                Select Case rt
                    Case ARPSScheme.RecordType.Chapter
                        r = New Chapter(Me, fields)
                        firstTaskRead = False
                    Case ARPSScheme.RecordType.Res
                        r = New Resource(Me, fields)
                    Case ARPSScheme.RecordType.Task
                        r = New Position(Me, fields)
                        firstTaskRead = True
                    Case ARPSScheme.RecordType.Coeff
                        r = New Coeff(Me, fields)
                    Case ARPSScheme.RecordType.DocID
                        r = New DocumentID(Me, fields)
                        ' Stored so GetDocumentID can return the header after the loop has moved
                        ' on.
                        currentDoc = r
                    Case ARPSScheme.RecordType.StdID
                        r = New StdID(Me, fields)
                    Case ARPSScheme.RecordType.LimitCost
                        r = New LimitCost(Me, fields)
                    Case ARPSScheme.RecordType.Comment
                        r = New Comment(Me, fields)
                    Case Else
                        r = New ARPSScheme.Record(rt)
                End Select
            Catch ex As Exception
                r = New ARPSScheme.Record(rt)
            End Try

            ' Numbering happens after the Try, so bare fallback records still get their sequence
            ' number.
            r.Line = currentLine
            currentLine += 1
            Return r
        End Function

        ''' <summary>
        ''' Returns the last DocID record read by ReadNext. LoadARPS writes the header to
        ''' doc.DocDescr instead, so after LoadARPS alone this stays Nothing.
        ''' </summary>
        Public Function GetDocumentID() As DocumentID
            Return currentDoc
        End Function


        ''' <summary>
        ''' Releases the reader opened in the constructor or by IsSourceFormatOk. The reference is
        ''' kept, so a later read fails on the disposed reader.
        ''' </summary>
        Public Sub Close()
            If Not sr Is Nothing Then
                sr.Close()
            End If
        End Sub

        ''' <summary>
        ''' Counts Chapter, Task and Resource lines without building records, using the shared code
        ''' page. Counts are added to the values passed in, so callers start from zero;
        ''' sectionsTotal 2 and a file with three chapters leaves 5. Continuation lines are not
        ''' joined and count only if their first field is numeric. Any exception, such as a missing
        ''' file, returns False and keeps the counts added so far.
        ''' </summary>
        Public Shared Function CollectStats(ByVal filename As String, ByRef sectionsTotal As Integer, ByRef tasksTotal As Integer, ByRef resTotal As Integer) As Boolean
            Dim line As String
            Dim fields As String()

            Try
                Using r As New IO.StreamReader(filename, System.Text.Encoding.GetEncoding(_CodePage))
                    While True
                        line = r.ReadLine
                        If line Is Nothing Then Exit While
                        fields = line.Split(Separator)
                        If IsNumeric(fields(0)) Then

                            Select Case CInt(fields(0))
                                Case ARPSScheme.RecordType.Chapter
                                    sectionsTotal += 1
                                Case ARPSScheme.RecordType.Task
                                    tasksTotal += 1
                                Case ARPSScheme.RecordType.Res
                                    resTotal += 1
                                Case Else
                            End Select
                        End If
                    End While

                    r.Close()
                End Using
            Catch ex As Exception
                Return False
            End Try

            Return True
        End Function

        ''' <summary>
        ''' Same scan as CollectStats, limited to Resource lines; it adds to resTotal and returns
        ''' False on any exception.
        ''' </summary>
        Public Shared Function CountResources(ByVal filename As String, ByRef resTotal As Integer) As Boolean
            Dim line As String
            Dim fields As String()

            Try
                Using r As New IO.StreamReader(filename, System.Text.Encoding.GetEncoding(_CodePage))
                    While True
                        line = r.ReadLine
                        If line Is Nothing Then Exit While
                        fields = line.Split(Separator)
                        If IsNumeric(fields(0)) Then

                            Select Case CInt(fields(0))
                                Case ARPSScheme.RecordType.Res
                                    resTotal += 1
                            End Select
                        End If
                    End While

                    r.Close()
                End Using
            Catch ex As Exception
                Return False
            End Try

            Return True
        End Function

        ''' <summary>
        ''' Supplies a code when none is given: the first three or fewer characters of the name,
        ''' upper-cased and then trimmed, or "None" when that leaves nothing. Name "бетон" gives
        ''' "БЕТ", " а" gives "А", and an empty name gives "None". VB treats Nothing as equal to
        ''' String.Empty, so a Nothing code is replaced too.
        ''' </summary>
        Private Shared Sub checkCode(ByRef code As String, ByVal name As String)
            If code = String.Empty Then
                code = name.Substring(0, Math.Min(3, name.Length)).ToUpper.Trim
                If code = String.Empty Then code = "None"
            End If
        End Sub

        ''' <summary>
        ''' Reads all logical records into doc. scope says where a coefficient or limited cost
        ''' belongs: the document before any chapter, the latest chapter after a Chapter record, and
        ''' the latest position after a Task record. Each record is handled in its own Try, so a bad
        ''' record is logged and skipped while loading goes on. Returns True once any record has
        ''' passed without an exception, which is also when doc.Loaded is set.
        ''' </summary>
        Public Overrides Function LoadARPS() As Boolean
            Dim result As Boolean = False
            ' The document number starts as the estimate file's name without extension; a DocID
            ' record adds the header details through DocDescr.
            doc.DocNo = IO.Path.GetFileNameWithoutExtension(SM.SmetaFilePath)
            Dim fields As String()
            Dim rt As ARPSScheme.RecordType
            Dim lastPosition As ARPSDoc.Position = Nothing
            Dim scope As ARPSDoc.CoeffScope = ARPSDoc.CoeffScope.Document
            Dim lastChapter As ARPSDoc.Chapter = Nothing
            ' Counts logical records from ReadFields, not physical lines; this is the number the
            ' error message shows.
            Dim lineNo As Integer = 0
            ' Becomes True when the user answers Yes to the error prompt. After that, bad records
            ' are still logged but no longer prompted.
            Dim skipAll As Boolean = False

            Do
                fields = ReadFields()
                If fields Is Nothing Then Exit Do
                lineNo += 1

                Try
                    ' An integer outside the enum still converts; it matches no Case, is ignored,
                    ' and still counts toward result.
                    rt = CType(CInt(fields(0)), ARPSScheme.RecordType)
                    Select Case rt
                        Case ARPSScheme.RecordType.DocID
                            doc.DocDescr = New ARPSDoc.DocumentID(Me, fields, doc)

                        Case ARPSScheme.RecordType.Chapter
                            scope = ARPSDoc.CoeffScope.Chapter
                            ' Parent is chosen by level. A deeper chapter hangs under the previous
                            ' one; otherwise the code walks up from the previous chapter's parent
                            ' to the first ancestor with a smaller level. With levels 1, 2, 3, 2,
                            ' the second level-2 chapter starts at the level-3 chapter's parent,
                            ' passes it because 2 is not below 2, and stops at the level-1
                            ' chapter. The first chapter, or one with no shallower ancestor, gets
                            ' Nothing.
                            Dim newChapter As New ARPSDoc.Chapter(Me, fields, doc)
                            If lastChapter IsNot Nothing Then
                                If newChapter.Level > lastChapter.Level Then
                                    newChapter.ParentChapter = lastChapter
                                Else
                                    Dim parentChapter As ARPSDoc.Chapter = lastChapter.ParentChapter
                                    Do Until parentChapter Is Nothing OrElse parentChapter.Level < newChapter.Level
                                        parentChapter = parentChapter.ParentChapter
                                    Loop
                                    newChapter.ParentChapter = parentChapter
                                End If
                            End If
                            lastChapter = newChapter

                        Case ARPSScheme.RecordType.Task
                            scope = ARPSDoc.CoeffScope.Position
                            ' A task before any chapter gets a placeholder chapter named "Без
                            ' раздела", created only while doc.Chapters is empty.
                            If doc.Chapters.Count = 0 Then
                                Dim defaultChapter As New ARPSDoc.Chapter(Me, Nothing, doc)
                                defaultChapter.Name = "Без раздела"
                            End If
                            ' The position goes to the last entry of doc.Chapters, not to the
                            ' lastChapter variable.
                            Dim currentChapter As ARPSDoc.Chapter = doc.Chapters.Last()
                            Dim newPosition As New ARPSDoc.Position(Me, fields, currentChapter)
                            doc.PositionsBySCode.Add(newPosition.SyncCode, newPosition)
                            ' Linked positions attach to the most recent unlinked one. For A, B
                            ' (linked) and C (linked), both B and C go into A.LinkedPositions and
                            ' lastPosition stays A. A linked position with no earlier position
                            ' becomes lastPosition itself.
                            If newPosition.Linked And lastPosition IsNot Nothing Then
                                lastPosition.LinkedPositions.Add(newPosition)
                            Else
                                lastPosition = newPosition
                            End If
                            If newPosition.Linked Then
                                Dim targetPosition As ARPSDoc.Position = Nothing
                                ' The load setting decides where a linked position's own
                                ' assignment goes. Under ConvertToLastPositionResources it goes
                                ' onto the base position, under CreateAssignmentOnReversalPosition
                                ' onto the linked position itself, and under any other setting
                                ' nowhere.
                                Select Case doc.Settings.ReversalPositionsBehavior
                                    Case ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.ConvertToLastPositionResources
                                        targetPosition = lastPosition
                                    Case ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.CreateAssignmentOnReversalPosition
                                        targetPosition = newPosition
                                End Select
                                If targetPosition IsNot Nothing Then
                                    Dim linkedAssignment As New ARPSDoc.ResourceAssignment(newPosition, 1.0)
                                    targetPosition.AddAssignment(linkedAssignment)
                                    ' The sign of the rate marks the resource: positive as
                                    ' favorite, negative as Storno, zero as neither.
                                    If linkedAssignment.RatePerVolume > 0 Then
                                        linkedAssignment.Resource.isFavoriteResource = True
                                    End If
                                    If linkedAssignment.RatePerVolume < 0 Then
                                        linkedAssignment.Resource.Storno = True
                                    End If
                                End If
                            End If

                        Case ARPSScheme.RecordType.Res
                            ' Attaches to the last position of the last chapter. With no chapter
                            ' or no position yet, Last() throws and the record takes the error
                            ' path.
                            Dim resAssignment As New ARPSDoc.ResourceAssignment(CType(Me, ARPSScheme.Loader), CObj(fields), doc.Chapters.Last().Positions.Last())

                        Case ARPSScheme.RecordType.Coeff
                            ' With KZCalc on, a Profit coefficient is duplicated as a second
                            ' coefficient applied to overheads, and an Overheads coefficient is
                            ' redirected to apply to salary. Both then go into the same scope.
                            Dim newCoeff As New ARPSDoc.Coeff(CType(Me, ARPSScheme.Loader), CObj(fields))
                            Dim extraCoeff As ARPSDoc.Coeff = Nothing
                            If doc.Settings.KZCalc Then
                                If newCoeff.CoeffType = ARPSScheme.CoeffType.Profit Then
                                    extraCoeff = New ARPSDoc.Coeff(CType(Me, ARPSScheme.Loader), CObj(fields))
                                    extraCoeff.CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.Overheads
                                End If
                                If newCoeff.CoeffType = ARPSScheme.CoeffType.Overheads Then
                                    newCoeff.CoeffApplyesTo = ARPSScheme.CoeffApplyesTo.Salary
                                End If
                            End If
                            Select Case scope
                                Case ARPSDoc.CoeffScope.Document
                                    doc.CorrCoeffs(newCoeff.CoeffType).Add(newCoeff)
                                    If extraCoeff IsNot Nothing Then
                                        doc.CorrCoeffs(extraCoeff.CoeffType).Add(extraCoeff)
                                    End If
                                Case ARPSDoc.CoeffScope.Chapter
                                    doc.Chapters.Last().CorrCoeffs(newCoeff.CoeffType).Add(newCoeff)
                                    If extraCoeff IsNot Nothing Then
                                        doc.Chapters.Last().CorrCoeffs(extraCoeff.CoeffType).Add(extraCoeff)
                                    End If
                                Case ARPSDoc.CoeffScope.Position
                                    doc.Chapters.Last().Positions.Last().CorrCoeffs(newCoeff.CoeffType).Add(newCoeff)
                                    If extraCoeff IsNot Nothing Then
                                        doc.Chapters.Last().Positions.Last().CorrCoeffs(extraCoeff.CoeffType).Add(extraCoeff)
                                    End If
                            End Select
                            ' Order comes from the document-wide counter for the coefficient type,
                            ' whichever scope the coefficient was placed in.
                            newCoeff.Order = doc.CorrCoeffOrder(newCoeff.CoeffType)
                            If extraCoeff IsNot Nothing Then
                                extraCoeff.Order = doc.CorrCoeffOrder(extraCoeff.CoeffType)
                            End If

                        Case ARPSScheme.RecordType.LimitCost
                            Dim newLimitCost As New ARPSDoc.LimitCost(CType(Me, ARPSScheme.Loader), CObj(fields))
                            ' Limited costs with a coefficient of 0 or 1 are dropped; 1.02 is
                            ' stored, 1 is not.
                            If newLimitCost.Coeff <> 0 And newLimitCost.Coeff <> 1 Then
                                ' Each name is seeded with order 1 the first time it is seen;
                                ' later records with that name reuse the stored value.
                                If Not doc.LimitCostOrder.ContainsKey(newLimitCost.Name) Then
                                    doc.LimitCostOrder.Add(newLimitCost.Name, 1)
                                End If
                                Select Case scope
                                    Case ARPSDoc.CoeffScope.Document
                                        doc.LimitCosts.Add(newLimitCost)
                                    Case ARPSDoc.CoeffScope.Chapter
                                        doc.Chapters.Last().LimitCosts.Add(newLimitCost)
                                    Case ARPSDoc.CoeffScope.Position
                                        doc.Chapters.Last().Positions.Last().LimitCosts.Add(newLimitCost)
                                End Select
                                newLimitCost.Order = doc.LimitCostOrder(newLimitCost.Name)
                            End If

                        Case ARPSScheme.RecordType.Comment
                            ' Only field 1 is kept; a comment line with no second field throws and
                            ' is reported.
                            doc.Comments.Add(fields(1))
                    End Select

                    doc.Loaded = True
                    result = True
                Catch ex As Exception
                    ' {0} is the line break and {1} the record count from lineNo, so the message
                    ' names the failing logical record.
                    Dim message As String = String.Format("Строка {1}, не соответствующая формату АРПС, не будет загружена{0}{0}Пропустить все (не выдавать уведомление на каждую некорректную строку)?", vbCrLf, lineNo)
                    GlobalLogger.Log("Error: " & message & vbCrLf & ex.ToString, Nothing, GlobalLogger.Messages.LogLevel.Fatal, Nothing)
                    ' Keeps the message, build and exception text for later reporting, even when
                    ' the prompt is suppressed.
                    Bugs.LastException = String.Format("{1}{0}{2}: {3}{0}{0}{4}", vbCrLf, message, My.Resources.messages.Build, BuildInfo.Build, ex.ToString)
                    ' In silent mode nothing is shown. Otherwise the prompt appears for each bad
                    ' record until the user answers Yes.
                    If Not SM.Smeta.silentMode AndAlso Not skipAll Then
                        skipAll = MsgBox(message, MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    End If
                End Try
            Loop

            Try
                ' The log is saved once after the whole file. A save failure is shown to the user
                ' and does not change the result.
                GlobalLogger.Save(Nothing, Nothing)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Return result
        End Function

        ''' <summary>
        ''' Turns on linked-position handling, coefficients, other costs, overheads, profit and
        ''' total cost for this format; all other settings keep their current values.
        ''' </summary>
        Public Overrides Sub SetLoadSettings()
            doc.Settings.CalcLinkedPositions = True
            doc.Settings.ApplyCoeffs = True
            doc.Settings.CalcOthers = True
            doc.Settings.CalcOverheads = True
            doc.Settings.CalcProfit = True
            doc.Settings.CalcTotalCost = True
        End Sub

        ''' <summary>
        ''' Picks the code page by reading the whole file first as 866 and then as 1251 and checking
        ''' for the header "1#АРПС"; the first match is stored in the shared _CodePage. If the
        ''' constructor's reader uses another code page, it is closed and reopened at the start of
        ''' the file, which discards any records already read through it. With no match the user is
        ''' told and False is returned; I/O errors are shown and also give False.
        ''' </summary>
        Public Overrides Function IsSourceFormatOk() As Boolean
            Dim result As Boolean = False
            Try
                result = IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding(866)).StartsWith("1#АРПС")
                If result Then
                    _CodePage = 866
                Else
                    result = IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding(1251)).StartsWith("1#АРПС")
                    If result Then
                        _CodePage = 1251
                    Else
                        MsgBox("Файл '" & path & "' не является файлом формата АРПС")
                    End If
                End If
                If result AndAlso sr IsNot Nothing AndAlso sr.CurrentEncoding.CodePage <> _CodePage Then
                    sr.Close()
                    sr = New IO.StreamReader(path, System.Text.Encoding.GetEncoding(_CodePage))
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                result = False
            End Try
            Return result
        End Function

        ''' <summary>
        ''' Reads the saved dataset from SmetaXmlPath and copies the first Settings row's SmetaType
        ''' into the shared ARPSDoc.DocSettings. Returns Ok only when the read succeeds and a row
        ''' exists; otherwise it returns TryAgain and leaves the settings untouched.
        ''' </summary>
        Public Overrides Function ReadSmetaDocumentSettings() As ARPSScheme.Loader.ReadSmetaDocSettingsStatus
            Dim status As ARPSScheme.Loader.ReadSmetaDocSettingsStatus = ARPSScheme.Loader.ReadSmetaDocSettingsStatus.TryAgain
            Dim ds As New dsARPS
            If DatasetSaver.ReadFromXML(ds, SM.SmetaXmlPath, "") AndAlso ds.Settings.Rows.Count > 0 Then
                Dim settingsRow As dsARPS.SettingsRow = CType(ds.Settings.Rows(0), dsARPS.SettingsRow)
                ARPSDoc.DocSettings.SmetaType = CType(settingsRow.SmetaType, ESmetaType)
                status = ARPSScheme.Loader.ReadSmetaDocSettingsStatus.Ok
            End If
            Return status
        End Function


#Region "Initiolizers List"
        ''' <summary>
        ''' Holds 52 slots (0 to 51) filled by the constructor; slots it does not assign hold
        ''' Nothing.
        ''' </summary>
        Dim initializers(51) As Initiolizer

        Public Delegate Sub Initiolizer(ByVal r As ARPSScheme.Record, ByRef fields As String())
#End Region

        ''' <summary>
        ''' Header record: Init takes the name from field 1, and the program name and version from
        ''' fields 2 and 3 when they exist.
        ''' </summary>
        Class StdID
            Inherits ARPSScheme.StdID

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                ' The base constructor runs first; the raw field array is then kept on the record.
                Me.fields = fields
            End Sub

            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.StdID, ByRef fields As String())
                r.Name = fields(1)
                ' Program name and version are optional: a header with only two fields leaves them
                ' unset instead of failing.
                Try
                    r.ProgName = fields(2)
                    r.ProgVers = fields(3)
                Catch ex As Exception
                End Try
            End Sub
        End Class

        Class DocumentID
            Inherits ARPSScheme.DocumentID

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            'RecordType,ContractCode,ContractName,BuildAdress,ConstructionObject,EstimateNum,
            'StroiOrg,ObjAdress,ConstructionPriceTotal,PriceZoneCode,PriceCalcTime,
            'EstimateBaseCode,EstimateBaseName,NormPrice,UnitPrice,CustomerApprove,ContractorApprove*****
            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.DocumentID, ByRef fields As String())
                ' DocNo comes from field 4 with forbidden task-name characters replaced by a
                ' space, and PricePeriod defaults to the current year. Both are set before the
                ' Try, so they survive a short record.
                r.DocNo = Misc.ReplaceForbiddenSymbolsForTaskname(fields(4), " ")
                r.PricePeriod = DateTime.Now.Year


                ' The remaining fields are read in order. The first index past the end of the
                ' array stops the sequence, keeping everything assigned before it and leaving the
                ' rest unset.
                Try
                    r.DogNo = fields(1)
                    r.DogName = fields(2)
                    r.ObjAddress = fields(3) 'Адрес строительства
                    r.DocName = fields(5) 'Объект капитального строительства
                    r.CustOrg = fields(6)
                    r.Customer = fields(7)
                    r.ContrOrg = fields(8)
                    r.Contractor = fields(9)
                    r.SubContrOrg = fields(10)
                    r.SubContractor = fields(11)
                    r.Autor = fields(12)
                    r.Controler = fields(13)
                    r.Cost = fields(14)

                    ' A non-numeric field 15 keeps the current year as the price period.
                    If IsNumeric(fields(15)) Then
                        r.PricePeriod = fields(15)
                    Else
                        r.PricePeriod = DateTime.Now.Year
                    End If


                    ' Field 16 is read as a six-character YYYYMM value and becomes the first day
                    ' of that month. Any other length, or an invalid year and month, leaves Period
                    ' unset.
                    If fields(16).Length = 6 Then
                        Dim period As DateTime
                        If DateTime.TryParseExact(fields(16), "yyyyMM", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, period) Then
                            r.Period = period
                        End If
                    End If

                    r.BuildCode = fields(17)
                    r.BuildName = fields(18)

                    r.Justification = fields(19)
                    r.NormBase = fields(20)
                Catch ex As Exception

                End Try
            End Sub

        End Class

        ''' <summary>
        ''' Coefficient record. Its Init has no Try, so a record with fewer than seven fields throws
        ''' to the caller.
        ''' </summary>
        Friend Class Coeff
            Inherits ARPSScheme.Coeff

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            'code1,code2,operat,value,name,justification
            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.Coeff, ByRef fields As String())
                r.CoeffType = fields(1)
                r.CoeffApplyesTo = fields(2)
                r.CoeffOperator = fields(3)
                r.Value = fields(4)
                r.Name = fields(5)
                r.Justification = fields(6)

            End Sub
        End Class

        ''' <summary>
        ''' Comment record that holds the text of field 1.
        ''' </summary>
        Class Comment
            Inherits ARPSScheme.Comment

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.Comment, ByRef fields As String())
                r.pe = fields(1)
            End Sub
        End Class

        '''<summary>Лимитированные затраты</summary>
        '''<remarks>
        ''' 'Нельзя смешиваиь коэффициенты в пунктах и сами коэффициенты - лучше одно из двух
        ''' </remarks>
        Friend Class LimitCost
            Inherits ARPSScheme.LimitCost

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            '//-- *** v.21 --
            ''LimitedCostCode	Наименование	    Коэф	Коэф к стоим	Итого,
            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.LimitCost, ByRef fields As String())
                ' Name, coefficient, cost and total come from fields 1 to 4; a shorter record
                ' throws.
                r.Name = fields(1)
                r.Coeff = fields(2)
                r.Cost = fields(3)
                r.TotalCost = fields(4)
            End Sub
        End Class

        '''<summary>Раздел</summary>
        '''<remarks>
        '''Глава	Ранее
        'raz.Cipher $;Shifr
        'raz.Razdel $;Name
        '1003	003	21	1	0	 - исходные данные [I_LEV]   [RAZDEL] [CIPHER]  Name!!![SHIFR]
        ''' </remarks>
        Friend Class Chapter
            Inherits ARPSScheme.Chapter

            Public fields As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            'RecordType,LevelNumber,ChapterNumber,ChapterCaption,
            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.Chapter, ByRef fields As String())
                ' A Nothing field array is accepted and leaves the record unchanged.
                If Not fields Is Nothing Then
                    r.Level = fields(1)
                    r.Number = fields(2)
                    r.Name = Misc.ReplaceForbiddenSymbolsForTaskname(fields(3), SM.Smeta.replaceSymbol)
                End If
            End Sub
        End Class

        '''<summary>Пункт</summary>
        Friend Class Position
            Inherits ARPSScheme.Position

            Public fields As String()
            Public RawSource As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub

            ''' <summary>
            ''' Exactly five fields means the name was cut by a line break; ReadFields then appends
            ''' the next line.
            ''' </summary>
            Public Shared Function MultilineFieldsExists(ByVal fields As String()) As Boolean
                Return fields.Length = 5
            End Function

            'RecordType,ShifrTR,Obosn,Edizm,Name,
            'PriceDirect,PriceZP,PriceMech,PriceMechZP,PricePodr,
            'PriceK1,PriceK2,PriceZatrat,PriceNZ,PriceNZP,
            'PriceDirect1,PriceZP1,PriceMech1,PriceMechZP1,PricePodr1,
            'PriceK11,PriceK21,PriceZatrat1,PriceNZ1,PriceNZP1,Vol,ABC,PosNalog,PosObsl

            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.Position, ByRef fields As String())
                ' Maps the task line by index. Name is set before checkCode because an empty code
                ' is derived from the name. r.Code is a property passed ByRef, so VB copies the
                ' adjusted value back into it.
                If Not fields Is Nothing Then
                    r.Number = fields(1)
                    r.Name = Misc.ReplaceForbiddenSymbolsForTaskname(fields(4), SM.Smeta.replaceSymbol)
                    r.Code = fields(2).Trim
                    ARPS.checkCode(r.Code, r.Name)
                    r.Measure = checkMeasure(fields(3))
                    r.DirectCosts = fields(5)
                    r.BasicSalary = fields(6)
                    r.MachMechExplCost = fields(7)
                    r.MachinistSalary = fields(8)
                    r.MaterialCost = fields(9)
                    r.MaterialReturn = fields(10)
                    r.MaterialTransport = fields(11)
                    r.ContractSupervision = fields(12)

                    ' Each corrected value falls back to its base value when zero; field 15 "0"
                    ' with field 5 "120.5" gives DirectCostsWCorr 120.5.
                    r.DirectCostsWCorr = fields(15)
                    If r.DirectCostsWCorr = 0 Then r.DirectCostsWCorr = r.DirectCosts
                    r.BasicSalaryWCorr = fields(16)
                    If r.BasicSalaryWCorr = 0 Then r.BasicSalaryWCorr = r.BasicSalary
                    r.MachMechExplCostWCorr = fields(17)
                    If r.MachMechExplCostWCorr = 0 Then r.MachMechExplCostWCorr = r.MachMechExplCost
                    r.MachinistSalaryWCorr = fields(18)
                    If r.MachinistSalaryWCorr = 0 Then r.MachinistSalaryWCorr = r.MachinistSalary
                    r.MaterialCostWCorr = fields(19)
                    If r.MaterialCostWCorr = 0 Then r.MaterialCostWCorr = r.MaterialCost
                    r.MaterialReturnWCorr = fields(20)
                    If r.MaterialReturnWCorr = 0 Then r.MaterialReturnWCorr = r.MaterialReturn
                    r.MaterialTransportWCorr = fields(21)
                    If r.MaterialTransportWCorr = 0 Then r.MaterialTransportWCorr = r.MaterialTransport
                    r.ContractSupervisionWCorr = fields(22)
                    If r.ContractSupervisionWCorr = 0 Then r.ContractSupervisionWCorr = r.ContractSupervision
                    ' Labour figures sit in fields 13 and 14, between the base and corrected cost
                    ' groups, and their corrected values in fields 23 and 24.
                    r.WorkerWork = fields(13)
                    r.MachinistWork = fields(14)
                    r.WorkerWorkWCorr = fields(23)
                    If r.WorkerWorkWCorr = 0 Then r.WorkerWorkWCorr = r.WorkerWork
                    r.MachinistWorkWCorr = fields(24)
                    If r.MachinistWorkWCorr = 0 Then r.MachinistWorkWCorr = r.MachinistWork
                    ' Field 26 holds the work volume and field 25 the ABC determinant. Text that
                    ' cannot become a number gives a volume of 0 instead of failing the record.
                    Try
                        r.WorkVolume = fields(26)
                    Catch ex As InvalidCastException
                        r.WorkVolume = 0
                    End Try

                    r.DeterminantABC = fields(25)
                    ' Fields up to index 29 are required, so a task line needs at least thirty
                    ' fields; a shorter one throws after the earlier assignments.
                    r.SubNorm = fields(27)
                    r.NPos = fields(28)
                    r.NSmeta = fields(29)
                End If
            End Sub

            Public Overrides Function ToString() As String
                Return String.Format("ARPS.Task:     Name: {0}" & vbTab & " Name: {1}", Code, Name)
            End Function
        End Class

        '''<summary>Ресурс</summary>
        Friend Class Resource
            Inherits ARPSScheme.Resource

            Public fields As String()
            Public RawSource As String()

            Public Sub New(ByVal initializer As ARPSScheme.Loader, ByRef fields As String())
                MyBase.New(initializer, fields)
                Me.fields = fields
            End Sub
            ''' <summary>A resource standing for a position (a resource line written as a work item), for workVolume of work.</summary>
            Public Sub New(ByRef position As ARPSScheme.Position, Optional ByVal workVolume As Double = 1)
                MyBase.New(position, workVolume)
            End Sub

            ''' <summary>
            ''' Exactly four fields means the name was cut by a line break; ReadFields joins the
            ''' next line.
            ''' </summary>
            Public Shared Function MultilineFieldsExists(ByVal fields As String()) As Boolean
                Return fields.Length = 4
            End Function

            'RecordType,Shifr,Edizm,Name,  ResType ,NormCoeff,NormPrice1,FactPrice1,Price2

            Public Shared Shadows Sub Init(ByVal r As ARPSScheme.Resource, ByRef fields As String())
                ' Marks the resource as read from a resource line rather than built from a
                ' position.
                r.FromTask = False
                r.Code = fields(1).Trim
                r.Name = Misc.ReplaceResForbiddenSymbols(fields(3), SM.Smeta.replaceSymbol)
                ARPS.checkCode(r.Code, r.Name)
                r.Measure = checkMeasure(fields(2))
                r.TypeId = fields(4)
                ' The rate may be written as an expression such as "2*1.5=3"; the text after the
                ' first "=" is used, giving 3. A result that is still not numeric leaves
                ' RatePerVolume unchanged.
                Dim a As String = fields(5)
                If Not IsNumeric(a) Then
                    If a.Contains("=") Then a = a.Split("=")(1)
                End If
                If IsNumeric(a) Then
                    'В строках ресурсов в АРПС ошибочно сохраняются расходные коэффициенты с отрицательным знаком
                    r.RatePerVolume = Math.Abs(CDbl(a))
                End If
                ' Empty price fields become "0", so the price properties always receive a number.
                r.NormPrice = CStr(IIf(fields(6) = "", "0", fields(6)))
                r.FactPrice = CStr(IIf(fields(7) = "", "0", fields(7)))
                r.RegionalPrice = CStr(IIf(fields(8) = "", "0", fields(8)))
            End Sub

            Public Overrides Function ToString() As String
                Return String.Format("ARPS.Resource: Name: {0}" & vbTab & " Name: {1}", Code, Name)
            End Function
        End Class

        ''' <summary>
        ''' The base loader's Init hooks forward to the nested classes' shared Init; data is
        ''' expected to hold the String() field array for the record.
        ''' </summary>
        Public Overrides Sub Init(ByVal r As ARPSScheme.Chapter, ByVal data As Object)
            Chapter.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.Coeff, ByVal data As Object)
            Coeff.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.LimitCost, ByVal data As Object)
            LimitCost.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.Position, ByVal data As Object)
            Position.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.Resource, ByVal data As Object)
            Resource.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.Comment, ByVal data As Object)
            Comment.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.DocumentID, ByVal data As Object)
            DocumentID.Init(r, data)
        End Sub

        Public Overrides Sub Init(ByVal r As ARPSScheme.StdID, ByVal data As Object)
            StdID.Init(r, data)
        End Sub

#Region "Save/load datasets"

        ''' <summary>
        ''' The estimate dataset is stored as XML at SmetaXmlPath; templates use
        ''' SmetaTemplateXmlPath instead.
        ''' </summary>
        Public Overrides Function SaveDataSet(ByVal ds As dsARPS, Optional ByVal localSmetaID As System.Nullable(Of System.Guid) = Nothing) As Boolean
            Return DatasetSaver.SaveToXML(ds, SM.SmetaXmlPath, "")
        End Function

        Public Overrides Function ReadDataSet(ByVal ds As dsARPS, Optional ByVal localSmetaID As System.Nullable(Of System.Guid) = Nothing) As Boolean
            Return DatasetSaver.ReadFromXML(ds, SM.SmetaXmlPath, "")
        End Function

        Public Overrides Function SaveTemplate(ByVal ds As dsARPS) As Boolean
            Return DatasetSaver.SaveToXML(ds, SM.SmetaTemplateXmlPath, "")
        End Function

        Public Overrides Function ReadTemplate(ByVal ds As dsARPS) As Boolean
            Return DatasetSaver.ReadFromXML(ds, SM.SmetaTemplateXmlPath, "")
        End Function
#End Region


        ''' <summary>
        ''' Finding the estimate here amounts to the header and code-page check, including the
        ''' possible reopening of the reader.
        ''' </summary>
        Public Overrides Function FindSmeta() As Boolean
            Return IsSourceFormatOk()
        End Function

    End Class
End Namespace
