' Reads a delimited file in a fixed code page and shows it in sGrid, one nested grid for each run
' of consecutive lines that share the same first field. Each nested grid gets a line-number column
' plus field-name columns chosen by that first-field code. The lines and strings arrays are built
' in step with file order, so the search and line-number handlers can map an index back to a row.
' Each row holds a Settings object that reads the search box, line box and radio buttons live, so
' the handlers only need to refresh the grid.
Option Explicit On
Option Infer Off
Option Strict On
Imports System.IO
Imports WinFrame
Imports WinFrame.WinGrid
Imports System.Windows.Forms

Partial Class ARPSFieldsControl

    ''' <summary>
    ''' Wraps the owning control's inputs and reads their current values on every property access
    ''' instead of caching them, so a grid refresh picks up edits immediately.
    ''' </summary>
    Public Class Settings
        Inherits ARPSFieldsSGridBindingRow.Settings

        Dim tbSearch As TextBox
        Dim nLineControl As TextBox

        Dim rbDescr As RadioButton
        Dim rbValue As RadioButton

        Public Sub New(ByVal ctrl As ARPSFieldsControl)
            tbSearch = ctrl.tbSearch
            nLineControl = ctrl.nLine
            rbDescr = ctrl.rbDescr
            rbValue = ctrl.rbValue
        End Sub

        Public Overrides ReadOnly Property SearchString As String
            Get
                Return tbSearch.Text
            End Get
        End Property

        ''' <summary>
        ''' Non-numeric text gives 0, as does numeric text too large for an Integer, e.g. "abc" and
        ''' "99999999999" both give 0, "12" gives 12.
        ''' </summary>
        Public Overrides ReadOnly Property LineNo As Integer
            Get
                If IsNumeric(nLineControl.Text) Then
                    Return ToLineNo(nLineControl.Text)
                Else
                    Return 0
                End If
            End Get
        End Property

        Public Overrides ReadOnly Property ShowNumTypesAs As ARPSFieldsSGridBindingRow.Settings.NumTypesAs
            Get
                ' When neither button is checked, this falls through to ARPSDescr.
                If rbValue.Checked Then
                    Return ARPSFieldsSGridBindingRow.Settings.NumTypesAs.AsInFile
                Else
                    Return ARPSFieldsSGridBindingRow.Settings.NumTypesAs.ARPSDescr
                End If
            End Get
        End Property
    End Class

    Public Property SmetaFilePath As String

    ''' <summary>
    ''' These two arrays are parallel and in file order: index i holds file line i+1. Both stay
    ''' Nothing when no path is set, which is why the handlers test them first.
    ''' </summary>
    Private lines() As ARPSFieldsSGridBindingRow = Nothing
    Private strings() As String = Nothing

    Private Sub ARPSFieldsControl_Load(sender As Object, e As EventArgs) _
        Handles Me.Load
        If Not String.IsNullOrEmpty(SmetaFilePath) Then
            Dim l As New List(Of ARPSFieldsSGridBindingRow)
            Dim strs As New List(Of String)
            Using reader As New StreamReader(SmetaFilePath, System.Text.Encoding.GetEncoding(Smeta.ARPS._CodePage))
            Dim iLine As Integer = 0
            Dim nGroup As String = String.Empty
            Dim prevNGroup As String = String.Empty
            Dim allowedVals() As Smeta.ARPSScheme.FieldAllowedValues = Nothing

            Dim curGrid As InnerGrid = Nothing
            While True
                Dim line As String = reader.ReadLine
                If line Is Nothing Then
                    Exit While
                End If
                iLine += 1
                Dim s() As String = line.Split(Smeta.ARPS.Separator)
                nGroup = s(0)
                ' Only a change from the previous line's first field starts a new grid, so
                ' non-adjacent lines with the same code land in separate grids. The Nothing test
                ' covers the first line when its first field is empty and would equal the initial
                ' prevNGroup.
                If nGroup <> prevNGroup OrElse curGrid Is Nothing Then
                    Dim nRow As New NestedGridRow()
                    curGrid = nRow.NestedGrid
                    curGrid.ColumnClickBehavior = ColumnClickBehavior.Full
                    Dim fNames() As String = Nothing
                    ' Cleared so a group with no allowed values, such as code 50 or an unknown
                    ' code, does not inherit the previous group's.
                    allowedVals = Nothing
                    If IsNumeric(nGroup) Then
                        Select Case CInt(s(0))
                            Case 10
                                fNames = Smeta.ARPSScheme.Chapter.FieldNames
                                allowedVals = Smeta.ARPSScheme.Chapter.FieldAllowedValues
                            Case 30
                                fNames = Smeta.ARPSScheme.Resource.FieldNames
                                allowedVals = Smeta.ARPSScheme.Resource.FieldAllowedValues
                            Case 20
                                fNames = Smeta.ARPSScheme.Position.FieldNames
                                allowedVals = Smeta.ARPSScheme.Position.FieldAllowedValues
                            Case 3
                                fNames = Smeta.ARPSScheme.DocumentID.FieldNames
                                allowedVals = Smeta.ARPSScheme.DocumentID.FieldAllowedValues
                            Case 25
                                fNames = Smeta.ARPSScheme.Coeff.FieldNames
                                allowedVals = Smeta.ARPSScheme.Coeff.FieldAllowedValues
                            Case 0
                                fNames = Smeta.ARPSScheme.Comment.FieldNames
                                allowedVals = Smeta.ARPSScheme.Comment.FieldAllowedValues
                            Case 50
                                fNames = Smeta.ARPSScheme.LimitCost.FieldNames
                            Case 1
                                fNames = Smeta.ARPSScheme.StdID.FieldNames
                                allowedVals = Smeta.ARPSScheme.StdID.FieldAllowedValues
                        End Select
                    End If
                    ' For an unknown or non-numeric code, ReDim gives s.Length+1 empty names. A
                    ' line with 4 fields therefore gets 5 headerless columns after the line-number
                    ' column.
                    If fNames Is Nothing Then
                        ReDim fNames(s.Length)
                    End If
                    Dim c As New GridColumn("№ стр.")
                    c.Width = 50
                    curGrid.Columns.Add(c)
                    For Each fName As String In fNames
                        c = New GridColumn(fName)
                        c.AutoSize = ColumnAutoSizeMode.GrowToHeaderAndColumnContents
                        c.AutoSizeIncludeHeader = True
                        curGrid.Columns.Add(c)
                    Next

                    sGrid.Rows.Add(nRow)
                    prevNGroup = nGroup
                End If
                ' Every row gets the allowed values of the group it falls in and its own Settings
                ' wrapper over the same controls.
                Dim r As New ARPSFieldsSGridBindingRow(iLine, line, allowedVals)
                r.RowSettings = New ARPSFieldsControl.Settings(Me)
                ' Added in the same order as l, keeping strings(i) aligned with lines(i).
                strs.Add(r.StrToSearch)
                curGrid.Rows.Add(r)
                l.Add(r)
            End While
            End Using
            lines = l.ToArray
            strings = strs.ToArray
        End If
    End Sub

    Private Sub tbSearch_TextChanged(sender As Object, e As EventArgs) _
        Handles tbSearch.TextChanged
        ' The refresh runs even when the text is empty, so rows redraw against the cleared search
        ' string.
        sGrid.Refresh()
        If Not lines Is Nothing AndAlso Not strings Is Nothing AndAlso _
                Not String.IsNullOrEmpty(tbSearch.Text) Then
            ' Both sides are lowercased for a case-insensitive match, and only the first matching
            ' line is scrolled to.
            Dim s As String = tbSearch.Text.ToLower
            For i As Integer = 0 To strings.Length - 1
                If strings(i).ToLower.Contains(s) Then
                    sGrid.ScrollElementIntoView(lines(i))
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Converts numeric text to a line number; gives 0 when the value does not fit an Integer.
    ''' </summary>
    Private Shared Function ToLineNo(ByVal text As String) As Integer
        Try
            ' IsNumeric-checked text with a fraction is rounded by CInt, not rejected.
            Return CInt(text)
        Catch ex As OverflowException
            Return 0
        End Try
    End Function

    Private Sub nLine_TextChanged(sender As Object, e As EventArgs) _
        Handles nLine.TextChanged
        sGrid.Refresh()
        If Not lines Is Nothing AndAlso IsNumeric(nLine.Text) Then
            Dim lno As Integer = ToLineNo(nLine.Text)
            ' Accepts 1 to lines.Length only. With 3 lines, "3" scrolls to lines(2), while "0" or
            ' "4" does nothing.
            If Not (lno <= 0 Or lno > lines.Length) Then
                sGrid.ScrollElementIntoView(lines(lno - 1))
            End If
        End If
    End Sub

    Private Sub rbDescr_CheckedChanged(sender As Object, e As EventArgs) _
        Handles rbDescr.CheckedChanged
        ' No state is stored here. Settings reads rbValue when rows redraw, so a refresh is
        ' enough.
        sGrid.Refresh()
    End Sub

    Private Sub rbValue_CheckedChanged(sender As Object, e As EventArgs) _
        Handles rbValue.CheckedChanged
        ' Mirrors rbDescr_CheckedChanged: a refresh is enough because Settings reads the buttons
        ' directly.
        sGrid.Refresh()
    End Sub

End Class
