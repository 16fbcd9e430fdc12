' Describes resources for a construction budget kept in Microsoft Project, and the norm and team
' structures built from them. ResProperties holds a copy of a Project resource's fields. Its kind
' string is stored in a configurable custom resource field, and getKindParams maps that kind to a
' resource type, a default name and a category. Load reads a Resource into a ResProperties, and
' AddToProject or SaveToRes write one back. ComplexResource and ResourceTeam keep norms keyed by
' resource code and share a NormPool. Each time they add a norm or member for a resource the pool
' lacks, they register a new ComplexResource for it there. Codes and roles all replace "_" with
' "~" on assignment, so lookups match.
Imports Microsoft.Office.Interop.MSProject
Imports ixlemex.Misc

Namespace ResourceBudget
Public Class ResProperties

  ''' <summary>
  ''' Kind strings are written as-is into the custom field named by ResKindFieldId. getKindParams
  ''' and WorkLabelByKind compare against these exact values.
  ''' </summary>
  Public Const ResKind_Volume As String = "0.ОБЪЕМЫ"
  Public Const ResKind_Item As String = "1.СТАТЬИ"
  Public Const ResKind_Payment As String = "1.ОПЛАТА"
  Public Const ResKind_Material As String = "2.МАТ"
  Public Const ResKind_MaterialSet As String = "2.КОМПЛ"
  Public Const ResKind_Component As String = "2.ПОЛУФ"
  Public Const ResKind_Work As String = "3.ТРУД"
  Public Const ResKind_Helper As String = "3.ПОМОЩН"
  Public Const ResKind_Driver As String = "3.ВОДИТ"
  Public Const ResKind_Machine As String = "4.МАШ"
  Public Const ResKind_Team As String = "5.КОМАНДЫ"
  Public Const ResKind_CC As String = "6.ЦЕНТРЫ"
  Public Const ResKind_WC As String = "6.ЦТРУД"
  Public Const ResKind_MC As String = "6.ЦМАТ"
  Public Const ResKind_FinLimit As String = "7.ЛИМИТЫ"
  Public Const ResKind_DlvLimit As String = "7.ЛИМПОСТ"
  Public Const ResKind_Service As String = "Служебный"

  ''' <summary>
  ''' Member order matters only inside this file; categories are found from a kind string through
  ''' getKindParams, never stored.
  ''' </summary>
  Enum Categories As Byte  'референция - константы в этом документе !
    General
    Volume
    Material
    Work
    Machine
    Item
    Center
    Team
    Limit
    Payment
    Driver
    Helper
  End Enum


  Public Name As String
  Public Kind As String
  Public Type As PjResourceTypes
  Public MaterialLabel As String
  Public StandardRate As Double

  ''' <summary>
  ''' Set only from outside or copied by Clone; nothing in this file reads it.
  ''' </summary>
  Public Virtual As Boolean = False

  Private _code As String = String.Empty
  Public Property Code As String
    Get
      Return _code
    End Get
    Set(value As String)
      ' Underscores become tildes, so "A_1" is stored as "A~1". The same rule on SourceNorm.Role
      ' and TeamMember.CodeOfCR keeps codes and roles comparable. Assigning Nothing fails because
      ' Replace is called on the value.
      _code = value.Replace("_"c, "~"c)
    End Set
  End Property

  Private group As String

  ''' <summary>
  ''' These are filled only by Load, so a ResProperties built with New or Clone leaves them Nothing,
  ''' and SaveToRes then skips them.
  ''' </summary>
  Private overtimeRate, costPerUse, accrueAt As Object
  ''' <summary>
  ''' Nothing marks a local resource; AddToProject uses that to choose between looking up by name
  ''' and importing from the enterprise pool.
  ''' </summary>
  Private EUID As Object 'недокументированный тип: Integer? возвращаемый свойством EnterpriseUniqueID, или нет?

  Public Sub New(ByVal pKind As String, Optional ByVal res As Resource = Nothing)
    SetKind(pKind)
  End Sub

  ''' <summary>
  ''' Resets Type and Name to the kind's defaults. A name set earlier is overwritten.
  ''' </summary>
  Public Sub SetKind(ByVal pKind As String)
    Kind = pKind
    Dim kp As KindParams = getKindParams(Kind)
    Type = kp.Type
    Name = kp.DefaultName
  End Sub

  Private Structure KindParams
    Dim Type As PjResourceTypes
    Dim DefaultName As String
    Dim Category As Categories
  End Structure

  ''' <summary>
  ''' Starts from a material resource named "Новый ресурс" in the General category, and each Case
  ''' only overrides what differs. An empty kind becomes a work resource. A kind with no Case keeps
  ''' the material/General defaults, for example ResKind_Service or any misspelt string. Example:
  ''' "4.МАШ" gives a work type, the name "Новая машина или механизм" and the Machine category.
  ''' </summary>
  Private Shared Function getKindParams(ByVal kind As String) As KindParams

    Dim kp As KindParams

    kp = New KindParams
    kp.DefaultName = "Новый ресурс"
    kp.Type = PjResourceTypes.pjResourceTypeMaterial
    kp.Category = Categories.General

    Select Case kind
      Case "" : kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.General

      Case ResKind_Volume : kp.DefaultName = "Новый физ. объем"
                   kp.Category = Categories.Volume

      Case ResKind_Material : kp.DefaultName = "Новый материал"
                   kp.Category = Categories.Material
      Case ResKind_MaterialSet : kp.DefaultName = "Новый комплект материалов"
                   kp.Category = Categories.Material
      Case ResKind_Component : kp.DefaultName = "Новый полуфабрикат или компонент"
                   kp.Category = Categories.Material

      Case ResKind_Work : kp.DefaultName = "Новый трудовой ресурс"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Work
      Case ResKind_Helper : kp.DefaultName = "Новый помощник"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Work
      Case ResKind_Driver : kp.DefaultName = "Новый оператор или водитель"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Work

      Case ResKind_Machine : kp.DefaultName = "Новая машина или механизм"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Machine

      Case ResKind_Item : kp.DefaultName = "Новая статья"
                   kp.Category = Categories.Item

      Case ResKind_Payment : kp.DefaultName = "Новая оплата"
                   kp.Category = Categories.Payment

      Case ResKind_CC : kp.DefaultName = "Новый стоимостной центр"
                   kp.Category = Categories.Center

      Case ResKind_WC : kp.DefaultName = "Новый центр трудозатрат"
                   kp.Category = Categories.Center

      Case ResKind_MC : kp.DefaultName = "Новый центр материалов"
                   kp.Category = Categories.Center

      Case ResKind_Team : kp.DefaultName = "Новая команда"
                   kp.Category = Categories.Team

      Case ResKind_FinLimit : kp.DefaultName = "Новый лимит финансирования"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Limit
      Case ResKind_DlvLimit : kp.DefaultName = "Новый лимит поставок"
                   kp.Type = PjResourceTypes.pjResourceTypeWork
                   kp.Category = Categories.Limit
    End Select
    Return kp
  End Function

  Public ReadOnly Property Category As Categories
    Get
      ' Computed again on each read, so changing Kind changes Category at once.
      Return getKindParams(Kind).Category
    End Get
  End Property

  Public Shared Function Load(ByVal res As Resource) As ResProperties

    Dim kind As String

    kind = GetKind(res)
    ' Resources with no stored kind get one from their type: work gives ResKind_Work and material
    ' gives ResKind_Material. Any other type leaves the kind empty, which maps to the General
    ' category.
    If kind = "" Then
      If res.Type = PjResourceTypes.pjResourceTypeWork Then kind = ResKind_Work Else _
      If res.Type = PjResourceTypes.pjResourceTypeMaterial Then kind = ResKind_Material
    End If

    ' The defaults from the constructor are then replaced by the resource's own values. Type comes
    ' from the resource, not from the kind.
    Dim rp As New ResProperties(kind)
    With rp
      .Name = res.Name
      .Type = res.Type
      .group = res.Group
      .Code = res.Code
      .StandardRate = CleanNumber(res.StandardRate)
      .overtimeRate = res.OvertimeRate
      .costPerUse = res.CostPerUse
      .accrueAt = res.AccrueAt
      .MaterialLabel = res.MaterialLabel
      .Kind = kind
      ' Only enterprise resources get an EUID. That is what later sends AddToProject down the
      ' import branch.
      If res.Enterprise Then .EUID = res.EnterpriseUniqueID
    End With
    Return rp
  End Function

  'находит/импортирует ресурс найденный по EUID/имени в проект. 
  'При импорте соединение с EPM должно быть в нужном состоянии (не установлено? или корректное?)
  Public Function AddToProject(ByVal proj As Project) As Resource

    ' Local path: reuse a resource with the same name if there is one. Otherwise add it with
    ' application state disabled, and restore the state afterwards. The Try keeps a SaveToRes
    ' failure from skipping the Revert, although the resource stays added with only its name set.
    If EUID Is Nothing Then
      'локальный ресурс
      Dim res As Resource = ResourceHelper.GetResByName(proj, Name)
      If res Is Nothing Then
        'ранее в проект не добавлялся - добавляем
        Dim state As AppState = AppState.Disable(False, False, True)
        res = proj.Resources.Add(Name)
        Try
          SaveToRes(res)
        Catch ex As Exception
          MsgBox("Ошибка при создании ресурса " & Name)
        End Try
        AppState.Revert(state)
      End If
      Return res
    Else
      'ресурс из EPM
      If PPInterop.application.EnterpriseResourceGet(EUID) Then
        For Each r As Resource In proj.Resources
          If r.EnterpriseUniqueID = EUID Then Return r
        Next
      End If
      Return Nothing
    End If
  End Function

  ''' <summary>
  ''' Writes only the type and kind into a resource found by Name. It does nothing when no such
  ''' resource exists.
  ''' </summary>
  Public Sub SaveResKind(ByVal proj As Project)
    Dim res As Resource = ResourceHelper.GetResByName(proj, Name)
    If res IsNot Nothing Then setResKind(res)
  End Sub

  Private Sub setResKind(ByVal res As Resource)
    ' The type is set before the kind field is written, so a failure writing the field still
    ' leaves the type changed.
    res.Type = Type
    Try
      res.SetField(ResKindFieldId, Kind)
    Catch ex As Exception
      MsgBox("Не удалось установить вид нового ресурса")
    End Try
  End Sub

  ''' <summary>
  ''' Copies only values that are set. The group and cost fields are written when not Nothing, and
  ''' the standard rate only when it is non-zero. A zero rate therefore never overwrites an existing
  ''' one.
  ''' </summary>
  Public Sub SaveToRes(ByVal res As Resource)
    setResKind(res)

    'Name
    If group IsNot Nothing Then res.Group = group

    res.Code = Code

    'Type: скопировали выше
    If StandardRate <> 0 Then res.StandardRate = StandardRate
    If Not (costPerUse Is Nothing) Then res.CostPerUse = costPerUse
    If Not (accrueAt Is Nothing) Then res.AccrueAt = accrueAt 'вызывает изменение СебестоимостьЗатрат(1-2)

    If Type = PjResourceTypes.pjResourceTypeWork Then
      Try
        ' Only work resources get an overtime rate, and any error from Project is ignored.
        res.OvertimeRate = overtimeRate
      Catch ex As Exception

      End Try
    ElseIf Type = PjResourceTypes.pjResourceTypeMaterial Then
      If MaterialLabel IsNot Nothing Then
        ' Square brackets become parentheses and the label is cut to 32 characters. For example,
        ' "м[3]" is written as "м(3)". The changed value also stays in MaterialLabel.
        MaterialLabel = MaterialLabel.Replace("[", "(")
        MaterialLabel = MaterialLabel.Replace("]", ")")
        If MaterialLabel.Length > 32 Then MaterialLabel = MaterialLabel.Substring(0, 32)

        res.MaterialLabel = MaterialLabel
      End If
    End If

    ' Cost centres and items get a standard rate of zero in the first pay rate of cost rate tables
    ' 1 and 2.
    If Category = Categories.Center Or Kind = ResKind_Item Then
      'обнулить все тарифные таблицы
      res.CostRateTables(1).PayRates(1).StandardRate = 0
      res.CostRateTables(2).PayRates(1).StandardRate = 0
    End If
  End Sub

  Public Shared ReadOnly Property ResKindFieldId As PjField
    Get
      ' An empty setting is replaced by "Text1" and saved back, so later calls resolve the same
      ' field. The field name is turned into a PjField constant on every call.
      If SM.RBM.rcfRBResKind = "" Then SM.RBM.rcfRBResKind = "Text1"
      Return PPInterop.application.FieldNameToFieldConstant(SM.RBM.rcfRBResKind, PjFieldType.pjResource)
    End Get
  End Property

  Public Shared Function GetKind(ByVal r As Resource) As String
    ' A missing resource gives an empty kind. Through CategoryByKind, that yields the General
    ' category.
    If r Is Nothing Then Return String.Empty Else Return r.GetField(ResKindFieldId)
  End Function

  Public Shared Function CategoryByKind(ByVal kind As String) As Categories
    Return getKindParams(kind).Category
  End Function

  Public Shared Function GetCategory(ByVal r As Resource) As Categories
    Return CategoryByKind(GetKind(r))
  End Function

  Public Overrides Function ToString() As String
    Return Name
  End Function

  Public Function Clone() As ResProperties
    ' Copies the name, code, type, label, rate, virtual flag and group. The cost fields and EUID
    ' stay Nothing, so a clone added with AddToProject is treated as local.
    Return New ResProperties(Kind) With {.Name = Name, ._code = _code, .Type = Type, .MaterialLabel = MaterialLabel, .StandardRate = StandardRate,
                                         .Virtual = Virtual, .group = group}
  End Function

  Public Shared Function WorkLabelByKind(ByVal kind As String) As String
    ' Volumes and teams measure volume, material kinds measure quantity, and items and cost
    ' centres measure cost. Every other kind, including an empty one, measures work. Example:
    ' "2.КОМПЛ" gives "Количество".
    Return If(kind = ResKind_Volume Or kind = ResKind_Team, "Объем",
           If(kind = ResKind_Material Or kind = ResKind_MaterialSet Or kind = ResKind_Component Or kind = ResKind_MC, "Количество",
           If(kind = ResKind_Item Or kind = ResKind_CC, "Стоимость",
              "Трудозатраты")))
  End Function

  Public Shared Function ActualWorkLabelByKind(ByVal kind As String)
    ' Prefixes the lower-cased label, so "2.МАТ" gives "Факт. количество".
    Return "Факт. " & WorkLabelByKind(kind).ToLower
  End Function

End Class 'ResProperties
  
'Norm: шаблонные данные для ресурсной комбинации и жц
Public MustInherit Class Norm
  Public FixedExpense As Decimal
  Public Productivity As Decimal
  Public Rate As Decimal
  Public Quantity As Integer
  Public Utilization As Single
  Public Correction As Single
End Class

'SourceNorm: то что относится к одному из ресурсов (или обобщенных) в р.к.
'код ресурса в норме равен коду (обобщенного) ресурса в р.к.
Public Class SourceNorm
  Inherits Norm

  Private _role As String = String.Empty
  ''' <summary>
  ''' Role holds the code of the resource this norm refers to. Once the norm is in a NormList,
  ''' change Role only by removing and re-adding the norm, because the list's index is keyed by it.
  ''' </summary>
  Public Property Role As String
    Get
      Return _role
    End Get
    Set(value As String)
      _role = value.Replace("_"c, "~"c)
    End Set
  End Property
  Public ResName As String

  Public Sub New(ByRef rInfo As ResProperties)
    Role = rInfo.Code
    ResName = rInfo.Name
  End Sub

  Public Sub SetDefaults(ByRef rInfo As ResProperties)
    ' Only these categories get non-zero defaults. Limits get rate 1, quantity 1 and utilization
    ' 1000; centres get rate 1; items get utilization 1; work and machine get utilization 1 and
    ' quantity 1. All other categories keep zeros.
    If rInfo.Category = ResProperties.Categories.Center Then
      Rate = 1
    Else
      If rInfo.Category = ResProperties.Categories.Limit Then
        Rate = 1
        Quantity = 1
        Utilization = 1000
      Else
        If rInfo.Category = ResProperties.Categories.Item Then
          Utilization = 1
        Else
          If rInfo.Category = ResProperties.Categories.Machine Or rInfo.Category = ResProperties.Categories.Work Then
            Utilization = 1
            Quantity = 1
          End If
        End If
      End If
    End If
  End Sub

  Public Overrides Function ToString() As String
    Return "SourceNorm: code: '" + Role + "'" & vbTab & " name: '" + ResName + "'"
  End Function
End Class

Public Class NormList
  Inherits List(Of SourceNorm)
  ''' <summary>
  ''' Index from Role to norm. Only these overloaded Add, Remove and Clear methods keep it in step
  ''' with the list; other List members change the list without it.
  ''' </summary>
  Private codeIndex As New Dictionary(Of String, SourceNorm)
  Public Overloads Sub Add(norm As SourceNorm)
    Try
      ' The index is updated first, so a duplicate role raises NormException and leaves the list
      ' unchanged.
      codeIndex.Add(norm.Role, norm)
    Catch ex As Exception
      Throw New NormException(NormException.ErrorCode.DuplicateNormCodeInCR, ex)
    End Try
    MyBase.Add(norm)
  End Sub
  Public Overloads Sub Remove(norm As SourceNorm)
    MyBase.Remove(norm)
    ' Removes the index entry by the norm's current Role. If the Role changed after Add, the old
    ' key stays in the index.
    codeIndex.Remove(norm.Role)
  End Sub
  Public Overloads Sub Clear()
    MyBase.Clear()
    codeIndex.Clear()
  End Sub

  Public Function ContainsCode(code As String) As Boolean
    Return codeIndex.ContainsKey(code)
  End Function
  Public Function ItemByCode(code As String) As SourceNorm
    ' Throws KeyNotFoundException for an unknown code; check ContainsCode first.
    Return codeIndex(code)
  End Function
  Public Sub RemoveCode(code As String)
    For Each elem In Me
      If elem.Role = code Then
        ' This calls the overloaded Remove, so the index is updated too. Leaving the loop right
        ' away avoids continuing an enumeration over a list that has just changed.
        Me.Remove(elem)
        Exit For
      End If
    Next
  End Sub
End Class

Public Class ComplexResource
  Private normStore As NormPool
  Public Multiplier As Decimal
  Public Resource As ResProperties
  Public Norms As NormList
  Public ReadOnly Property Name As String
    Get
      Return Resource.Name
    End Get
  End Property
  Public ReadOnly Property Code As String
    Get
      Return Resource.Code
    End Get
  End Property

  Public Sub New(ByRef np As NormPool, ByRef rInfo As ResProperties)
    normStore = np
    Norms = New NormList
    Multiplier = 1
    Resource = rInfo
  End Sub

  Public Function IsValid() As Boolean 'возвращает, можно ли этот ресурс сохранить в файле
    ' Both name and kind must be non-empty.
    Return Resource.Name <> "" And Resource.Kind <> ""
  End Function

  Public Function FixRes() As Boolean 'возвращает, можно ли сохранить ресурс в проект
    Return Resource.Name <> "" And Resource.Kind <> ""
  End Function

  Overrides Function ToString() As String
    Return MyBase.ToString() + ", Code: " + Code + ", Name: " + Resource.Name
  End Function

  Public Function ContainsCode(code As String) As Boolean
    Return Norms.ContainsCode(code)
  End Function
  Public Function NormByCode(code As String) As SourceNorm
    Return Norms.ItemByCode(code)
  End Function
  Public Sub RemoveNormByCode(code As String)
    Norms.RemoveCode(code)
  End Sub

  Public Sub AddNorm(ByRef rInfo As ResProperties, norm As SourceNorm)
    ' A duplicate role throws from Norms.Add before the pool is touched.
    Norms.Add(norm)
    If Not normStore.ContainsResName(rInfo.Name) Then
      Dim cr = New ComplexResource(normStore, rInfo)
      normStore.AddCR(cr)
    End If
  End Sub

  Public Function CountNorms() As Integer
    Return Norms.Count
  End Function

  Public Sub SetCode(newCode As String)
    ' The new code goes through the Code setter, so "_" becomes "~" in both the resource and the
    ' renamed norm roles.
    If Code <> newCode Then 'предохранительная проверка
      Dim oldCode = Code
      Resource.Code = newCode
      ' Every resource in the pool that has a norm under the old code is re-keyed. The norm is
      ' removed, renamed and re-added so that NormList's index follows the new Role.
      For Each ucr In normStore.Resources
        If ucr.ContainsCode(oldCode) Then
          Dim norm = ucr.NormByCode(oldCode)
          ucr.Norms.Remove(norm)
          norm.Role = newCode
          Try
            ' If another norm in this resource already uses newCode, Add throws, and the norm goes
            ' back into the list under its old code.
            ucr.Norms.Add(norm)
          Catch ex As NormException
            norm.Role = oldCode
            ucr.Norms.Add(norm)
          End Try
        End If
      Next
    End If
  End Sub
End Class

Public Class TeamMember
  Private _codeOfCR As String
  Public Property CodeOfCR As String
    Get
      Return _codeOfCR
    End Get
    Set(value As String)
      ' Same underscore-to-tilde rule as ResProperties.Code, so member codes match resource codes.
      _codeOfCR = value.Replace("_"c, "~"c)
    End Set
  End Property
  Public Quantity As Integer
  Public Utilization As Single
  Public ResName As String
  Public Sub New(ByRef rInfo As ResProperties)
    CodeOfCR = rInfo.Code
    ResName = rInfo.Name
  End Sub
End Class

Public Class ResourceTeam
  Public Resource As ResProperties
  Public Members As List(Of TeamMember)
  Public CostItems As NormList
  Public ReadOnly Property Name As String
    Get
      Return Resource.Name
    End Get
  End Property
  Public ReadOnly Property Code As String
    Get
      Return Resource.Code
    End Get
  End Property
  ''' <summary>
  ''' Team members are keyed by resource name, while CostItems is a NormList keyed by code.
  ''' </summary>
  Private nameIndex As Dictionary(Of String, TeamMember)
  Private normStore As NormPool

  Public Sub New(ByRef np As NormPool, ByRef rInfo As ResProperties)
    normStore = np
    Members = New List(Of TeamMember)
    Resource = rInfo
    nameIndex = New Dictionary(Of String, TeamMember)
    CostItems = New NormList
  End Sub

  Public Sub AddMember(ByRef rInfo As ResProperties, member As TeamMember)
    Try
      ' Members are indexed by ResName, so two members with the same name throw NormException
      ' before Members changes. RemoveCode, however, searches by CodeOfCR.
      nameIndex.Add(member.ResName, member)
    Catch ex As Exception
      Throw New NormException(NormException.ErrorCode.DuplicateMemberInTeam, ex)
    End Try
    Members.Add(member)
    ' As with norms, a member's resource is added to the shared pool as a new ComplexResource if
    ' the pool has no resource of that name.
    If Not normStore.ContainsResName(rInfo.Name) Then
      Dim cr = New ComplexResource(normStore, rInfo)
      normStore.AddCR(cr)
    End If
  End Sub

  Public Sub RemoveMember(member As TeamMember)
    Members.Remove(member)
    ' The name index entry is removed using the member's current ResName.
    nameIndex.Remove(member.ResName)
  End Sub

  Public Function ContainsRes(name As String) As Boolean
    Return nameIndex.ContainsKey(name)
  End Function
  Public Function MemberByRes(name As String) As TeamMember
    Return nameIndex(name)
  End Function
  Public Sub RemoveCode(code As String)
    ' Matches on CodeOfCR and removes only the first match. It leaves the loop at once because
    ' RemoveMember changes Members.
    For Each tm In Members
      If tm.CodeOfCR = code Then
        RemoveMember(tm)
        Exit For
      End If
    Next
  End Sub
  Public Function IsValid() As Boolean
    Return Resource.Name <> "" And Resource.Kind <> ""
  End Function

  Public Sub AddCost(ByRef rInfo As ResProperties, norm As SourceNorm)
    ' A cost norm with an existing role raises NormException before the pool is changed.
    CostItems.Add(norm)
    If Not normStore.ContainsResName(rInfo.Name) Then
      Dim cr = New ComplexResource(normStore, rInfo)
      normStore.AddCR(cr)
    End If
  End Sub
End Class
End Namespace
