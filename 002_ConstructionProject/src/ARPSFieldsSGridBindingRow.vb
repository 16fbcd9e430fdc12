''' <summary>
''' Shows one '#'-separated text record as a grid row: column 0 holds the line number and column k
''' holds field k-1. When per-field allowed-value lookups are given, the constructor precomputes a
''' display text for each field and a flag saying whether a lookup substituted it. GetCellValue and
''' DrawVirtualCell use these to show descriptions in italics when RowSettings asks for ARPS
''' descriptions. DrawRowBackground paints the row yellow when it matches the search text or line
''' number from RowSettings.
''' </summary>
Friend Class ARPSFieldsSGridBindingRow
    Inherits WinFrame.WinGrid.GridRow

    Private line As Integer
    Private row As String
    Private fields() As String
    Private fieldsDescr() As String 'for descriptions column
    Private fieldsDescrExists() As Boolean 'for checking if value have substitution
    Private rowDescr As String
    ''' <summary>
    ''' Entry i translates the text of field i; a Nothing entry leaves that field untranslated.
    ''' </summary>
    Private FieldAllowedValues() As Smeta.ARPSScheme.FieldAllowedValues = Nothing
    Public ReadOnly Property StrToSearch As String
        Get
            Return rowDescr
        End Get
    End Property

    Private _RowSettings As Settings
    Public Property RowSettings As Settings
        Get
            If _RowSettings Is Nothing Then
                _RowSettings = New Settings()
            End If
            Return _RowSettings
        End Get
        Set(ByVal value As Settings)
            _RowSettings = value
        End Set
    End Property

    Public Sub New(ByVal line As Integer, ByVal row As String, Optional ByVal FieldAllowedValues() As Smeta.ARPSScheme.FieldAllowedValues = Nothing)
        Me.line = line
        Me.row = row
        fields = row.Split("#"c)
        Me.FieldAllowedValues = FieldAllowedValues
        ' ReDim takes an upper bound, so both arrays get one slot more than there are fields. For
        ' "a#b" they have 3 slots, and slot 2 stays Nothing/False, which GetFieldDescr and
        ' DrawVirtualCell treat as no description.
        ReDim fieldsDescr(fields.Length), fieldsDescrExists(fields.Length)
        rowDescr = row
        If Me.FieldAllowedValues IsNot Nothing Then
            ' With lookups, the search text is rebuilt from descriptions only. For fields "1#2"
            ' where only field 0 translates to "Wall", rowDescr becomes "#Wall#", so the raw
            ' numbers are no longer searchable.
            rowDescr = String.Empty
            For i As Integer = 0 To fields.Length - 1
                Dim fieldDescr As String = String.Empty

                If i < Me.FieldAllowedValues.Length Then
                    Dim AllowedVal = Me.FieldAllowedValues(i)
                    If AllowedVal IsNot Nothing Then
                        fieldDescr = AllowedVal(fields(i))
                    End If
                End If

                ' A lookup that returns Nothing or empty text counts as no substitution, and the
                ' raw field is kept for display.
                fieldsDescrExists(i) = Not [String].IsNullOrEmpty(fieldDescr)

                If fieldsDescrExists(i) Then
                    'using descr
                    fieldsDescr(i) = fieldDescr
                Else
                    'using raw num
                    fieldsDescr(i) = fields(i)
                End If
                rowDescr &= "#" & fieldDescr
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fields missing from a short record show as empty text. In ARPSDescr mode a non-empty
    ''' precomputed description replaces the field; where no lookup matched, fieldsDescr holds the
    ''' raw text, and without lookups it holds Nothing, so the raw field shows in both cases.
    ''' </summary>
    Public Overrides Function GetCellValue(column As WinFrame.WinGrid.GridColumn) As Object
        Dim val As Object
        If column.Index = 0 Then
            'line number
            val = line
        Else
            Dim ifn As Integer = column.Index - 1
            If fields Is Nothing Then val = String.Empty : Return val
            If ifn >= fields.Length Then val = String.Empty : Return val
            Dim field As String = fields(ifn)

            'chck if need for descr number
            If RowSettings.ShowNumTypesAs = Settings.NumTypesAs.ARPSDescr Then
                Dim fieldDescr = GetFieldDescr(ifn)
                If Not [String].IsNullOrEmpty(fieldDescr) Then
                    'using descr
                    field = fieldDescr
                End If
            End If
            val = field
        End If
        Return val
    End Function

    ''' <summary>
    ''' Out-of-range indexes give empty text, and the extra ReDim slot gives Nothing; callers test
    ''' the result with IsNullOrEmpty.
    ''' </summary>
    Private Function GetFieldDescr(ByVal fieldIdx As Integer) As String
        If fieldsDescr Is Nothing Then Return String.Empty
        If fieldIdx >= fieldsDescr.Length Then Return String.Empty
        Return fieldsDescr(fieldIdx)
    End Function


    Protected Overrides Sub DrawRowBackground(context As WinFrame.WinGrid.Rendering.RenderingContext)
        MyBase.DrawRowBackground(context)
        If Not [Selected] Then
            ' LineNo is an Integer compared with the line's text. With the default Settings it is
            ' 0, so only a row numbered 0 matches.
            Dim foundByLazyRowNo As Boolean = (line.ToString = RowSettings.LineNo)
            Dim searchVal As String = RowSettings.SearchString.ToLower
            ' The empty check is needed because Contains with an empty string is true, which would
            ' paint every row. ToLower on both sides makes the match case-insensitive.
            Dim foundByNormalSearch As Boolean = Not [String].IsNullOrEmpty(searchVal) And Me.rowDescr.ToLower.Contains(searchVal)

            If foundByLazyRowNo OrElse foundByNormalSearch Then
                Using brush As New System.Drawing.SolidBrush(System.Drawing.Color.Yellow)
                    context.Graphics.FillRectangle(brush, Bounds)
                End Using
            End If



        End If
    End Sub

    ''' <summary>
    ''' In ARPSDescr mode, a cell whose value came from a lookup is drawn with an italic copy of the
    ''' given font. Column 0 and unsubstituted cells keep the caller's font.
    ''' </summary>
    Protected Overrides Sub DrawVirtualCell(context As WinFrame.WinGrid.Rendering.RenderingContext, _
                                            column As WinFrame.WinGrid.GridColumn, ByVal value As Object, _
                                            font As System.Drawing.Font, image As System.Drawing.Image, _
                                            bounds As Rectangle, selected As Boolean, _
                                            textFormat As WinFrame.WinGrid.Rendering.TextFormattingInformation, _
                                            foreColor As System.Drawing.Color)
        Dim usedFont As Font = font
        If RowSettings.ShowNumTypesAs = Settings.NumTypesAs.ARPSDescr Then
            Dim ifn As Integer = column.Index - 1
            If column.Index > 0 AndAlso _
                ifn < fieldsDescr.Length AndAlso _
                fieldsDescrExists(ifn) Then
                usedFont = New Font(font, FontStyle.Italic)
            End If
        End If

        MyBase.DrawVirtualCell(context, column, value, usedFont, image, bounds, selected, textFormat, foreColor)
        ' Only the italic copy made here is disposed; the font passed in belongs to the caller.
        If usedFont IsNot font Then usedFont.Dispose()

    End Sub

    Class Settings
        Public Enum NumTypesAs
            'отображать как в спецификации АРПС
            ARPSDescr
            'отображать номера как есть
            AsInFile
        End Enum

        Public Overridable ReadOnly Property SearchString As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overridable ReadOnly Property LineNo As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overridable ReadOnly Property ShowNumTypesAs As NumTypesAs
            Get
                Return NumTypesAs.ARPSDescr
            End Get
        End Property
    End Class

End Class
