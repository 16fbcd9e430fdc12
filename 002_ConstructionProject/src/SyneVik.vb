' Compiled only when VSTO_AddIn is defined; holds shared helpers for task custom fields and for
' copying data from one project or task to another. One helper derives a short code from a full
' code field, one renames task custom fields from the alias column of the field settings table,
' and two copy currency options and task field values from a source to a destination. Field reads
' and writes here mostly sit in empty Catch blocks, so a failure leaves the target as it was.
#If VSTO_AddIn Then
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop.MSProject
Imports System.Reflection
Imports ConstructionProject_Resourses.ProminField
Imports System.Runtime.InteropServices
Friend Class SyneVik
    Friend Shared programmaticallySaving As Boolean = False
#Region "Project use functions"
    ''' <summary>
    ''' copy outline code from full code to short code
    ''' </summary>
    ''' <param name="task">task where copping will be performed</param>
    ''' <remarks>Functions use SM.FullCodeFieldId and SM.ShortCodeFieldId. Custom fieds must be defined prior to call this function</remarks>
    Public Shared Sub CopyTaskOutlineCode(ByVal task As Microsoft.Office.Interop.MSProject.Task)
        ' Or, not OrElse, evaluates both ids; either being zero means the fields are not set up,
        ' and the task is left untouched.
        If (SM.FullCodeFieldId = 0 Or SM.ShortCodeFieldId = 0) Then Exit Sub
        Dim full_code_s As String = ""
        Try
            ' If the read fails, the empty string passes through the regex unchanged and an empty
            ' short code is written.
            full_code_s = task.GetField(SM.FullCodeFieldId)
        Catch
        End Try
        ' The greedy match removes everything up to and including the last '.', '+', '-' or '/';
        ' for example "01.02-3/15" becomes "15", and a code with none of these is copied whole.
        Dim res As String = Regex.Replace(full_code_s, "^.*(\.|\+|-|/)", "")
        Try
            task.SetField(SM.ShortCodeFieldId, res)
        Catch
        End Try
    End Sub

    Public Shared Sub SetCFAliases()
        Dim row As DataRow
        ' Rows with an empty alias are skipped; a failure on one row is swallowed so the remaining
        ' rows are still processed.
        For Each row In SM.FieldSettings.Rows
            Try
                If row("FieldAlias").ToString <> String.Empty Then
                    Dim fld As PjField = PPInterop.application.FieldNameToFieldConstant(row("FieldName").ToString, PjFieldType.pjTask)
                    PPInterop.application.CustomFieldRename(fld, row("FieldAlias"))
                End If
            Catch
            End Try
        Next
    End Sub

#End Region
#Region "Copy project additions"
    Friend Shared Sub CopyProjOptions(ByVal src As Project, ByVal dst As Project)
        dst.CurrencyCode = src.CurrencyCode
        dst.CurrencyDigits = src.CurrencyDigits
        dst.CurrencySymbol = src.CurrencySymbol
        dst.CurrencySymbolPosition = src.CurrencySymbolPosition
    End Sub

    ''' <summary>
    ''' Takes the destination first, the reverse of the parameter order in CopyProjOptions.
    ''' </summary>
    Friend Shared Sub CopyProj_Fields(ByVal dst As Task, ByVal src As Task)
        PPInterop.SetTaskCf(dst, src, SM.cfProdVol, SM.ProdVolFieldId)
        PPInterop.SetTaskCf(dst, src, SM.cfWeightKoeff, SM.WeightKoeffFieldId)
        PPInterop.SetTaskCf(dst, src, SM.cfCostWeightKoeff, SM.CostWeightKoeffFieldId)
        PPInterop.SetTaskCf(dst, src, SM.cfMinDuration, SM.MinDurationFieldId, False)
        PPInterop.SetTaskCf(dst, src, SM.cfDurNorm, SM.DurNormFieldId, False)
        'commmon project code
        Connect.localCopyesOfEnterpriseFieldsManager.CopyLocalFieldsValues(dst, src)
        'end common proj
        Try
            dst.Number1 = src.Number1
            dst.Number2 = src.Number2
            dst.Number3 = src.Number3
            dst.Number4 = src.Number4
            dst.Number5 = src.Number5
            dst.Number6 = src.Number6
            dst.Number7 = src.Number7
            dst.Number8 = src.Number8
            dst.Number9 = src.Number9
            dst.Number10 = src.Number10
            dst.Number11 = src.Number11
            dst.Number12 = src.Number12
            dst.Number13 = src.Number13
            dst.Number14 = src.Number14
            dst.Number15 = src.Number15
            dst.Number16 = src.Number16
            dst.Number17 = src.Number17
            dst.Number18 = src.Number18
            dst.Number19 = src.Number19
            dst.Number20 = src.Number20
        Catch ex As Exception

        End Try
    End Sub
#End Region


End Class

#End If
