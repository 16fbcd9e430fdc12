Imports RB = ConstructionProject.ResourceBudget

''' <summary>
''' Builds a resource-budget norm pool from an ARPS estimate. Each work position becomes a volume
''' resource named after the position; its norms are the resources listed under it, each with its
''' rate per unit of volume. Problems are written to the error log and the position goes on.
''' </summary>
Friend Class RBImport
    Private errors As TP_Smeta.ErrorLog

    Public Sub New(ByVal errors As TP_Smeta.ErrorLog)
        Me.errors = errors
    End Sub

    ''' <summary>
    ''' Reads the stored estimate-loading settings into SM.Smeta, which the import then follows.
    ''' False, with a message, when they cannot be read.
    ''' </summary>
    Public Shared Function CheckLoadingSettings() As Boolean
        Try
            SM.Smeta.LoadSettings()
            Return True
        Catch ex As Exception
            MsgBox("Не удалось прочитать настройки загрузки смет:" & vbNewLine & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the estimate to its end. Resources whose type id is in productiveNorms get a norm of
    ''' productivity (volume per unit of the resource's work) instead of a rate; materials always
    ''' get a rate. With createOthersNorm the part of a position's material cost per unit that its
    ''' listed materials do not cover becomes a norm of the material "Прочие материалы", priced 1.
    ''' </summary>
    Public Function LoadNormPool(ByVal mdl As Smeta.ARPS, ByVal productiveNorms As List(Of Integer)) As RB.NormPool
        Dim pool As New RB.NormPool
        Dim cr As RB.ComplexResource = Nothing
        Dim pos As Smeta.ARPS.Position = Nothing
        Dim listedMaterialCost As Double = 0
        Dim rec As Smeta.ARPSScheme.Record = mdl.ReadNext()
        While rec IsNot Nothing
            Select Case rec.Type
                Case Smeta.ARPSScheme.RecordType.Chapter
                    addOthersNorm(cr, pos, listedMaterialCost)
                    cr = Nothing
                Case Smeta.ARPSScheme.RecordType.Task
                    addOthersNorm(cr, pos, listedMaterialCost)
                    cr = Nothing
                    pos = TryCast(rec, Smeta.ARPS.Position)
                    listedMaterialCost = 0
                    If pos Is Nothing Then
                        errors.Write("Строка " & rec.Line & " не прочитана: работа пропущена")
                    ElseIf Not pos.PosIsResource Then
                        Dim volume As New RB.ResProperties(RB.ResProperties.ResKind_Volume)
                        volume.Name = pos.Name
                        volume.Code = pos.Code
                        volume.MaterialLabel = pos.Measure
                        cr = New RB.ComplexResource(pool, volume)
                        pool.AddCR(cr)
                    End If
                Case Smeta.ARPSScheme.RecordType.Res
                    Dim res = TryCast(rec, Smeta.ARPSScheme.Resource)
                    If res Is Nothing Then
                        errors.Write("Строка " & rec.Line & " не прочитана: ресурс пропущен")
                    ElseIf cr Is Nothing Then
                        errors.Write("Ресурс вне работы пропущен: " & res.Code & " " & res.Name)
                    ElseIf res.RatePerVolume = 0 Then
                        errors.Write("Нулевой расход ресурса " & res.Code & " в работе " & pos.Name)
                    Else
                        If res.TypeId = Smeta.ARPSScheme.Resource.ETypeId.Material Then listedMaterialCost += res.RatePerVolume * res.NormPrice
                        addNorm(cr, resProperties(res), res.RatePerVolume, productiveNorms IsNot Nothing AndAlso productiveNorms.Contains(CInt(res.TypeId)))
                    End If
            End Select
            rec = mdl.ReadNext()
        End While
        addOthersNorm(cr, pos, listedMaterialCost)
        Return pool
    End Function

    Private Function resProperties(ByVal res As Smeta.ARPSScheme.Resource) As RB.ResProperties
        Dim kind As String
        Select Case res.TypeId
            Case Smeta.ARPSScheme.Resource.ETypeId.Salary : kind = RB.ResProperties.ResKind_Work
            Case Smeta.ARPSScheme.Resource.ETypeId.Machinery : kind = RB.ResProperties.ResKind_Machine
            Case Smeta.ARPSScheme.Resource.ETypeId.MachinistSalary
                kind = If(SM.Smeta.separateDrivers, RB.ResProperties.ResKind_Driver, RB.ResProperties.ResKind_Work)
            Case Else : kind = RB.ResProperties.ResKind_Material
        End Select
        Dim rp As New RB.ResProperties(kind)
        rp.Name = res.Name
        rp.Code = res.Code
        rp.MaterialLabel = res.Measure
        rp.StandardRate = res.NormPrice
        Return rp
    End Function

    Private Sub addNorm(ByVal cr As RB.ComplexResource, ByVal rp As RB.ResProperties, ByVal ratePerVolume As Double, ByVal productive As Boolean)
        Dim norm As New RB.SourceNorm(rp)
        norm.SetDefaults(rp)
        If productive AndAlso rp.Type <> Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial Then
            norm.Productivity = CDec(1 / ratePerVolume)
        Else
            norm.Rate = CDec(ratePerVolume)
        End If
        If cr.ContainsCode(norm.Role) Then
            errors.Write("Ресурс " & rp.Code & " повторяется в работе " & cr.Name & ": учтён первый")
            Exit Sub
        End If
        cr.AddNorm(rp, norm)
    End Sub

    Private Sub addOthersNorm(ByVal cr As RB.ComplexResource, ByVal pos As Smeta.ARPS.Position, ByVal listedMaterialCost As Double)
        If cr Is Nothing OrElse Not SM.Smeta.createOthersNorm Then Exit Sub
        Dim rest As Double = pos.MaterialCost - listedMaterialCost
        If rest <= 0 Then Exit Sub
        Dim item As New RB.ResProperties(RB.ResProperties.ResKind_Material)
        item.Name = "Прочие материалы"
        item.Code = "ПРОЧ"
        item.StandardRate = 1
        addNorm(cr, item, rest, False)
    End Sub
End Class
