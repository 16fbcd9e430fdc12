' Converts integer resource type codes into Project resource types and supplies the type pick
' lists for each kind of pool. Both depend on whether the pool is the project itself or the
' separate pool. Each nested list class builds its entries once and then keeps returning that same
' shared list.
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.VisualBasic.CompilerServices

Friend Class ResTypeConverter
    ''' <summary>
    ''' These are the pool-side type codes, used by ToMSP and the pool pick list when the pool is
    ''' not the project.
    ''' </summary>
    Public Enum ETypeId
        Salary = 0
        Machinery = 1
        Material = 2
        Equipment = 3
        MachinistSalary = 4
    End Enum

    Public Shared Function ToMSP(PoolType As ResourcePoolControl.ResPoolType, Type As Integer) As PjResourceTypes
        If PoolType = ResourcePoolControl.ResPoolType.Project Then
            ' Project pools already store PjResourceTypes values, so the integer is cast directly
            ' without any range check.
            Return CType(Type, PjResourceTypes)
        Else
            ' Only Material (2) and Equipment (3) become material resources, and every other code
            ' becomes work, including unknown ones. For example, Type 4 gives pjResourceTypeWork.
            Return CType(IIf(Type = 2 Or Type = 3, PjResourceTypes.pjResourceTypeMaterial, PjResourceTypes.pjResourceTypeWork), PjResourceTypes)
        End If
    End Function

    Public Shared Function GetTypesList(PoolType As ResourcePoolControl.ResPoolType) As List(Of ResTypeListItem)
        If PoolType = ResourcePoolControl.ResPoolType.Project Then Return MSPResTypeListItem.GetTypesList() Else Return PoolResTypeListItem.GetTypesList()
    End Function

    Public MustInherit Class ResTypeListItem
        Public Property TypeId As Integer
        Public Property TypeName As String
    End Class

    Public Class MSPResTypeListItem
        Inherits ResTypeListItem
        Private Shared _list As New List(Of ResTypeListItem)
        Public Shared Function GetTypesList() As List(Of ResTypeListItem)
            ' The list is filled only on the first call. Callers receive the shared instance, so
            ' any entries a caller adds or removes are seen by every later caller.
            If _list.Count = 0 Then
                ' TypeId -1 is not a resource type and always comes first in the list.
                _list.Add(New MSPResTypeListItem() With {.TypeId = -1, .TypeName = "Все"})
                _list.Add(New MSPResTypeListItem() With {.TypeId = PjResourceTypes.pjResourceTypeWork, .TypeName = "Трудовой"})
                _list.Add(New MSPResTypeListItem() With {.TypeId = PjResourceTypes.pjResourceTypeMaterial, .TypeName = "Материальный"})
                _list.Add(New MSPResTypeListItem() With {.TypeId = PjResourceTypes.pjResourceTypeCost, .TypeName = "Затраты"})
            End If
            Return _list
        End Function
    End Class

    Public Class PoolResTypeListItem
        Inherits ResTypeListItem
        Private Shared _list As New List(Of ResTypeListItem)
        Public Shared Function GetTypesList() As List(Of ResTypeListItem)
            ' Same lazy fill as the project list, but keyed by ETypeId values.
            If _list.Count = 0 Then
                _list.Add(New PoolResTypeListItem() With {.TypeId = -1, .TypeName = "Все"})
                _list.Add(New PoolResTypeListItem() With {.TypeId = ETypeId.Salary, .TypeName = "ОЗП"})
                _list.Add(New PoolResTypeListItem() With {.TypeId = ETypeId.Machinery, .TypeName = "ЭММ"})
                _list.Add(New PoolResTypeListItem() With {.TypeId = ETypeId.Material, .TypeName = "Материалы"})
                _list.Add(New PoolResTypeListItem() With {.TypeId = ETypeId.Equipment, .TypeName = "Оборудование"})
                _list.Add(New PoolResTypeListItem() With {.TypeId = ETypeId.MachinistSalary, .TypeName = "ЗПМ"})
            End If
            Return _list
        End Function
    End Class
End Class
