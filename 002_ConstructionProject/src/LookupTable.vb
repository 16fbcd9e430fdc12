' Defines the common shape of a Microsoft Project custom-field lookup table: a field id, a display
' name, an error buffer, and abstract add, existence and contents members that subclasses
' implement. The bulk Add copies another table's entries through the subclass Add, and the shared
' helper turns a raw string into a usable lookup value.
Imports Microsoft.Office.Interop
Imports ixlemex

Friend MustInherit Class LookupTable

#Region "Field Section"
    Public FieldId As MSProject.PjCustomField
    Public Name As String
    ''' <summary>
    ''' Subclass Add overrides append names that failed to be added here; the bulk Add clears it
    ''' before and after each copy.
    ''' </summary>
    Public Errors As String = String.Empty
#End Region
#Region "Public Methods Section"
    Public MustOverride Sub Add(ByVal FullName As String, Optional ByVal Descr As String = "")
#End Region
#Region "Properties Section"
    Public MustOverride ReadOnly Property Exists() As Boolean
    Public MustOverride ReadOnly Property Values() As Dictionary(Of String, String)
#End Region
#Region "Overrides Section"
    ''' <summary>
    ''' Does nothing when this table does not exist. Entries already present are skipped by the
    ''' subclass Add, and all collected failures are shown in one dialog.
    ''' </summary>
    Public Overridable Sub Add(ByVal slt As LookupTable)
        If Exists Then
            Errors = String.Empty
            For Each kvp As KeyValuePair(Of String, String) In slt.Values
                Add(kvp.Key, kvp.Value)
            Next

            If Not String.IsNullOrEmpty(Errors) Then
                ixlemex.Misc.ShowErrorDialog(String.Format(My.Resources.messages.Lookup_table_add, Name, Errors))
                Errors = String.Empty
            End If

        End If
    End Sub
#End Region
#Region "Shared section"
    ''' <summary>
    ''' заменяет запрещенные для Microsoft Project символы на _
    ''' </summary>
    Public Shared Function ReplaceForbiddenSymbolsAndCorrectLTvalue(value As String) As String
        If String.IsNullOrEmpty(value) Then Return String.Empty

        Dim newString = value
        Dim replaceString As String = "_"
        Dim replaceValue As Char = "_"c
        If replaceString.Length > 0 Then
            replaceValue = replaceString(0)
        End If

        'малоизвестный факт - последний символ в лукапе не может быть запрещенным символом!!! Ну, точнее ошибка не выпадает - а просто он никогда не выбирается
        Dim lastChar As Char = newString(newString.Count() - 1)
        ' Each forbidden character occurs once in this set, so a count of 1 means the last
        ' character is forbidden; only one trailing character is dropped, so "ab??" becomes "ab?"
        ' here and "ab_" after the replacement below.
        If ("\/@$#%&*!<>+={};:?" & vbCr).Count(Function(s) s = lastChar) = 1 Then
            newString = newString.Substring(0, newString.Count() - 1)
        End If

        newString = newString.Replace("("c, Chr(139))
        newString = newString.Replace(")"c, Chr(155))

        Dim ForbiddenSymbols = "\/@$#%&*!<>+={};:?" & vbCr
        For Each forbiddenChar As Char In ForbiddenSymbols
            newString = newString.Replace(forbiddenChar, replaceValue)
        Next

        ' The length test uses the original input, not the edited string: a 25-character input
        ' returns its first 18 characters plus an ellipsis, 19 in all, while a 20-character input
        ' is returned whole.
        If value.Count() <= 20 Then
            Return newString
        End If

        Return Mid(newString, 1, 18) & "…"
    End Function
#End Region
End Class
