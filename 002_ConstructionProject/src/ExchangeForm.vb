' Serves as the base class for export forms that write project data into an Excel workbook model.
' Subclasses implement Save, can collect Microsoft Project tasks in the shared ExportedTasks list,
' and call the two helpers while building a book. SetBookStyles registers a fixed set of named
' cell styles: headers, dates, numbers, money, percents, text, Gantt cells, and their summary and
' read-only variants. Cells elsewhere refer to these styles by ID string. The schema supplies the
' fill colors of several Gantt styles. AdjustColumnWidth only sees cells already placed on the
' sheet, so it gives useful widths when called after the sheet is filled.
Imports System.Globalization
Imports ConstructionProject.ExcelDocument

Public MustInherit Class ExchangeForm
#Region "Deckared variables"
	''' <summary>
	''' Tasks shared with subclasses; nothing in this class reads or writes the list.
	''' </summary>
	Protected ExportedTasks As New List(Of Microsoft.Office.Interop.MSProject.Task)
#End Region

#Region "Abstract methods"
	''' <summary>
	''' Each concrete form writes its finished output to the given path.
	''' </summary>
	Public MustOverride Sub Save(ByVal path As String)

#End Region

#Region "Protected functions: Excel"
	''' <summary>
	''' Works in two passes. The first records, for each column index (Coors.x), the longest string
	''' form of any cell value, counting Nothing as length 0. The second sets widths only for
	''' columns whose width is not already positive, so columns sized elsewhere are left alone.
	''' </summary>
	Protected Sub AdjustColumnWidth(ByVal excelSheet As XSheet)
		Dim columnMaxLength As New Dictionary(Of Integer, Integer)
		Dim length, maxlength As Integer
		For Each cell As XCell In excelSheet.Cells
			If cell.Value IsNot Nothing Then length = cell.Value.ToString.Length Else length = 0
			' When the column was seen before, TryGetValue loads its stored maximum into
			' maxlength; otherwise the first cell's length seeds the entry.
			If columnMaxLength.TryGetValue(cell.Coors.x, maxlength) Then
				If length > maxlength Then
					columnMaxLength(cell.Coors.x) = length
				End If
			Else
				columnMaxLength.Add(cell.Coors.x, length)
			End If
		Next
		For Each de In columnMaxLength
			' A column that comes back as Nothing for this index is skipped rather than created.
			Dim col As XColumn = DirectCast(excelSheet.Columns(de.Key), XColumn)
			If col IsNot Nothing Then
				' Written as Not > 0 so that zero and negative widths both count as unset.
				If Not col.Width > 0 Then
					Dim width As Integer
					' Width per character shrinks in bands. For example, 8 characters gives
					' (8+2)*6 = 60; 12 gives 14*5 = 70; 20 gives CInt(76.0) = 76; 50 or more is
					' fixed at 270. An all-empty column (length 0) gets 12. The four conditions
					' cover every non-negative length exactly once.
					If de.Value < 10 Then width = (de.Value + 2) * 6
					If de.Value >= 10 AndAlso de.Value < 15 Then width = (de.Value + 2) * 5
					If de.Value >= 15 AndAlso de.Value < 50 Then width = CInt(de.Value * 3.8)
					If de.Value >= 50 Then width = 270
					col.Width = width
				End If
			End If
		Next
	End Sub

	''' <summary>
	''' Adds every style to excelBook.Styles keyed by its ID, so renaming a key means changing every
	''' place that writes cells with it. For each schema-colored fill, ExchangeSchema.ContrastColor
	''' picks the matching font color.
	''' </summary>
	Protected Sub SetBookStyles(excelBook As ExcelBook, schema As ExchangeSchema)

#Region "Date format"
		'Получаем системные настройки региона
		Dim std As String = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
		' Turns a four-digit year into two digits in the culture's short date pattern, e.g.
		' "dd.MM.yyyy" becomes "dd.MM.yy"; patterns without "yyyy" pass through unchanged.
		' sDATEyyyy alone keeps the unshortened pattern.
		Dim dateTimeDotNet As String = std.Replace("yyyy", "yy")
#End Region

#Region "Basic Styles"
		' Reused for each style; every one is added to the book before the variable is reassigned.
		Dim style As XCellStyle
		' Constructor arguments, by their use here: ID, name, alignment, interior fill, a Boolean
		' flag, number format, and font (Nothing or -1 size leaves the default).
		excelBook.Styles.Add("Default", New XCellStyle("Default", "Normal", New XAlignment("Top", False, "Left"), Nothing, False, "General", Nothing))
		excelBook.Styles.Add("sTASK", New XCellStyle("sTASK", "", New XAlignment("Top", True, "Left"), Nothing, True, "General", Nothing))
		excelBook.Styles.Add("sTASKdRES", New XCellStyle("sTASKdRES", "", New XAlignment("Middle", True, "Right"), Nothing, True, "General", New XFont(False, "#FF006400", 9)))
		excelBook.Styles.Add("sTASKsSUM", New XCellStyle("sTASKsSUM", "", New XAlignment("Top", True, "Left"), Nothing, True, "", New XFont(True, "", -1)))

		' Pale fill with a white bottom border.
		style = New XCellStyle("sNEW", "", Nothing, New XInterior("#fcfce9", "Solid"), False, "", Nothing)
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sRES", "", Nothing, Nothing, True, "0.0", Nothing)
		excelBook.Styles.Add(style.ID, style)

		' Excel format sections are positive;negative;zero, and the empty third section shows zero
		' as a blank cell.
		style = New XCellStyle("sDBL", "", Nothing, Nothing, True, "#,##0.0??;-#,##0.0??;;", Nothing)
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sRES_NegativeBalance", "", Nothing, Nothing, True, "0.0", New XFont(True, "#FF0000", -1))
		excelBook.Styles.Add(style.ID, style)
		style = New XCellStyle("sRES_PositiveTurnover", "", Nothing, Nothing, True, "0.0", New XFont(True, "#002060", -1))
		excelBook.Styles.Add(style.ID, style)

		' Gantt cell styles share a white bottom and grey right border so neighbouring day cells
		' stay visually separated on colored fills.
		style = New XCellStyle("sGANT", "", Nothing, New XInterior(schema.ColorOtherField, "Solid"), True, "#,##0.0??;-#,##0.0??;;", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorOtherField), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANT_Balance", "", Nothing, New XInterior("#B7DBFB", "Solid"), True, "0.0", New XFont(True, "#002060", -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANT_Fact", "", Nothing, New XInterior(schema.ColorFactField, "Solid"), False, "#,##0.0??;-#,##0.0??;;", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorFactField), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		' Only sGANT_Fact adds a thicker grey left border on top of the shared Gantt borders.
		style.Borders.Add(New XBorder("Left", "Continuous", 5, "#888888"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANT_ResFact", "", Nothing, New XInterior(schema.ColorResourceFact, "Solid"), False, "#,##0.0??;-#,##0.0??;;", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorResourceFact), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANT_Comment", "", Nothing, New XInterior(schema.ColorFactField, "Solid"), False, "General", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorFactField), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANT_ResComment", "", Nothing, New XInterior(schema.ColorResourceFact, "Solid"), False, "General", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorResourceFact), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANTsSUM", "", Nothing, New XInterior(schema.ColorSumTask, "Solid"), True, "", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorSumTask), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#c9c9c9"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		' White text on a white fill hides the value. The trailing "@" section formats text
		' entries.
		style = New XCellStyle("sGANTW", "", Nothing, New XInterior("#FFFFFF", "Solid"), True, "#,##0.0??;-#,##0.0??;;@", New XFont(True, "#FFFFFF", -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#c9c9c9"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANTW_Number", "", Nothing, New XInterior("#FFFFFF", "Solid"), True, "0.0", New XFont(True, "#FFFFFF", -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#c9c9c9"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANTW_Fact", "", Nothing, New XInterior(schema.ColorExcludedDay, "Solid"), False, "0.0", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorExcludedDay), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#c9c9c9"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sGANTW_Comment", "", Nothing, New XInterior(schema.ColorExcludedDay, "Solid"), False, "General", New XFont(True, ExchangeSchema.ContrastColor(schema.ColorExcludedDay), -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#c9c9c9"))
		style.Borders.Add(New XBorder("Right", "Continuous", 3, "#c9c9c9"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sHDR", "", New XAlignment("Middle", False, "Center"), New XInterior("#777777", "Solid"), True, "General", New XFont(True, "#FFFFFF", -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		excelBook.Styles.Add(style.ID, style)

		' Header look with the shortened date format, for header cells holding dates.
		style = New XCellStyle("sHDR_Date", "", New XAlignment("Middle", False, "Center"), New XInterior("#777777", "Solid"), True, dateTimeDotNet, New XFont(True, "#FFFFFF", -1))
		style.Borders.Add(New XBorder("Bottom", "Continuous", 3, "#FFFFFF"))
		excelBook.Styles.Add(style.ID, style)

		style = New XCellStyle("sROWHDR", "", Nothing, Nothing, True, "0", Nothing)
		excelBook.Styles.Add("sROWHDR", style)

		style = New XCellStyle("sROWHDRsSUM", "", Nothing, Nothing, True, "0", New XFont(True, "", -1))
		excelBook.Styles.Add("sROWHDRsSUM", style)

		style = New XCellStyle("sPRJINFO", "", Nothing, Nothing, True, "", New XFont(True, "", 16))
		excelBook.Styles.Add("sPRJINFO", style)

		style = New XCellStyle("sDATE", "", New XAlignment("Middle", False, "Center"), Nothing, False, dateTimeDotNet, Nothing)
		excelBook.Styles.Add("sDATE", style)

		style = New XCellStyle("sDATEyyyy", "", New XAlignment("Middle", False, "Center"), Nothing, False, std, Nothing)
		excelBook.Styles.Add("sDATEyyyy", style)

		' Date-time formats add 24-hour " HH:mm" to the shortened date, e.g. "dd.MM.yy HH:mm".
		style = New XCellStyle("sDATEsTIME", "", New XAlignment("Middle", False, "Center"), Nothing, False, String.Format("{0} HH:mm", dateTimeDotNet), Nothing)
		excelBook.Styles.Add("sDATEsTIME", style)

		style = New XCellStyle("sDATEsSUM", "", New XAlignment("Middle", False, "Center"), Nothing, False, dateTimeDotNet, New XFont(True, "", -1))
		excelBook.Styles.Add("sDATEsSUM", style)

		style = New XCellStyle("sDATEsTIMEsSUM", "", New XAlignment("Middle", False, "Center"), Nothing, False, String.Format("{0} HH:mm", dateTimeDotNet), New XFont(True, "", -1))
		excelBook.Styles.Add("sDATEsTIMEsSUM", style)

		' Styles prefixed "sRO" repeat a base style with a grey #808080 font. Those suffixed
		' "sSUM" pass True as the XFont's first argument.
		style = New XCellStyle("sROsDATE", "", New XAlignment("Middle", False, "Center"), Nothing, False, dateTimeDotNet, New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsDATE", style)

		style = New XCellStyle("sROsDATEsTIME", "", New XAlignment("Middle", False, "Center"), Nothing, False, String.Format("{0} HH:mm", dateTimeDotNet), New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsDATEsTIME", style)

		style = New XCellStyle("sROsDATEsSUM", "", New XAlignment("Middle", False, "Center"), Nothing, False, dateTimeDotNet, New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsDATEsSUM", style)

		style = New XCellStyle("sROsDATEsTIMEsSUM", "", New XAlignment("Middle", False, "Center"), Nothing, False, String.Format("{0} HH:mm", dateTimeDotNet), New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsDATEsTIMEsSUM", style)

		' With empty negative and zero sections, negative and zero durations display blank.
		style = New XCellStyle("sDUR", "", Nothing, Nothing, False, "#,##0.0#;;", Nothing)
		excelBook.Styles.Add("sDUR", style)

		style = New XCellStyle("sROsDUR", "", Nothing, Nothing, False, "#,##0.0#;;", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsDUR", style)

		style = New XCellStyle("sWORK", "", Nothing, Nothing, False, "#,###0.0###", Nothing)
		excelBook.Styles.Add("sWORK", style)

		style = New XCellStyle("sROsWORK", "", Nothing, Nothing, False, "#,###0.0###", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsWORK", style)

		style = New XCellStyle("sRUR", "", Nothing, Nothing, False, "#,##0.00", Nothing)
		excelBook.Styles.Add("sRUR", style)

		style = New XCellStyle("sROsRUR", "", Nothing, Nothing, False, "#,##0.00", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsRUR", style)

		style = New XCellStyle("sPCT", "", Nothing, Nothing, False, "0%", Nothing)
		excelBook.Styles.Add("sPCT", style)

		style = New XCellStyle("sROsPCT", "", Nothing, Nothing, False, "0%", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsPCT", style)

		style = New XCellStyle("sTXT", "", Nothing, Nothing, False, "@", Nothing)
		excelBook.Styles.Add("sTXT", style)

		style = New XCellStyle("sROsTXT", "", Nothing, Nothing, False, "@", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsTXT", style)

		style = New XCellStyle("sNUM", "", Nothing, Nothing, False, "#,##0.0??;-#,##0.0??;;", Nothing)
		excelBook.Styles.Add("sNUM", style)

		style = New XCellStyle("sROsNUM", "", Nothing, Nothing, False, "#,##0.0###;#,##0.0###;;", New XFont(False, "#808080", -1))
		excelBook.Styles.Add("sROsNUM", style)

		'Только для чтения
		style = New XCellStyle("sRO", "", Nothing, Nothing, True, "", New XFont(False, "#808080", -1))
		' Grey font with no number format, for plain read-only cells.
		excelBook.Styles.Add("sRO", style)

		style = New XCellStyle("sSUM", "", Nothing, Nothing, True, "", New XFont(True, "", -1))
		excelBook.Styles.Add("sSUM", style)

		style = New XCellStyle("sROsSUM", "", Nothing, Nothing, True, "", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsSUM", style)

		'Сумма без формата
		style = New XCellStyle("sDURsSUM", "", Nothing, Nothing, False, "", New XFont(True, "", -1))
		excelBook.Styles.Add("sDURsSUM", style)
		' Unlike sDURsSUM above, which has no format, this read-only variant carries a number
		' format.
		style = New XCellStyle("sROsDURsSUM", "", Nothing, Nothing, False, "#,##0.0###;#,##0.0###;", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsDURsSUM", style)
		' The localized hours label is quoted so Excel prints it as a literal suffix, e.g. 12.5
		' shows as "12.5" followed by the label.
		style = New XCellStyle("sWORKsSUM", "", Nothing, Nothing, False, String.Format("#,##0.0 ""{0}""", My.Resources.strings.EXCEL_ExchangeForm_Hours), New XFont(True, "", -1))
		excelBook.Styles.Add("sWORKsSUM", style)
		style = New XCellStyle("sROsWORKsSUM", "", Nothing, Nothing, False, String.Format("#,##0.0 ""{0}""", My.Resources.strings.EXCEL_ExchangeForm_Hours), New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsWORKsSUM", style)
		style = New XCellStyle("sRURsSUM", "", Nothing, Nothing, False, "#,###,##0.0?;#,###,##0.0?;;", New XFont(True, "", -1))
		excelBook.Styles.Add("sRURsSUM", style)
		style = New XCellStyle("sROsRURsSUM", "", Nothing, Nothing, False, "#,###,##0.0?);#,###,##0.0?);;", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsRURsSUM", style)
		style = New XCellStyle("sPCTsSUM", "", Nothing, Nothing, False, "0%", New XFont(True, "", -1))
		excelBook.Styles.Add("sPCTsSUM", style)
		style = New XCellStyle("sROsPCTsSUM", "", Nothing, Nothing, False, "0%", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsPCTsSUM", style)
		style = New XCellStyle("sTXTsSUM", "", Nothing, Nothing, False, "@", New XFont(True, "", -1))
		excelBook.Styles.Add("sTXTsSUM", style)
		style = New XCellStyle("sROsTXTsSUM", "", Nothing, Nothing, False, "@", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsTXTsSUM", style)
		style = New XCellStyle("sNUMsSUM", "", Nothing, Nothing, False, "#,##0.0###;#,##0.0###;;", New XFont(True, "", -1))
		excelBook.Styles.Add("sNUMsSUM", style)
		style = New XCellStyle("sROsNUMsSUM", "", Nothing, Nothing, False, "#,##0.0###;#,##0.0###;;", New XFont(True, "#808080", -1))
		excelBook.Styles.Add("sROsNUMsSUM", style)

		'Прочие
		Dim al As New XAlignment
		' Only the horizontal alignment is set; the other XAlignment fields keep their defaults.
		al.Horizontal = "Right"
		excelBook.Styles.Add("sRAlign", New XCellStyle("sRAlign", "", al, Nothing, True, "General", Nothing))
#End Region

	End Sub

#End Region
End Class
