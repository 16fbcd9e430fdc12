Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary> Ресурс </summary>
        Class Resource
            Inherits Record
            ''' <summary> Код ресурса </summary>
            Public Code As String
            ''' <summary> Название ресурса</summary>
            Public Name As String
            ''' <summary> Единица измерения ресурса</summary>
            Public Measure As String
            ''' <summary> Тип id 
            ''' 0 - Зарплата
            ''' 1 - Машины и механизмы
            ''' 2 - Материал</summary>
            Public TypeId As ETypeId
            Public UASTS_ParentID As Guid
            Public NormPrice As Double 'Цена единицы ресурса нормативная
            Public RatePerVolume As Double  'Расход на единицу работы
            Public FactPrice As Double 'Цена единицы ресурса фактическая
            Public RegionalPrice As Double 'Цена единицы ресурса местная (региональная)
            Public TotalCost As Double
            Public FromTask As Boolean ' подгружен из ресурсов к работам 
            ''' <summary>
            ''' Captions in record order: the code, unit and name come before the type flag.
            ''' </summary>
            Friend Shared FieldNames() As String = {"Код записи", "Код ресурса", "Единица измерения", _
                                                    "Наименование ресурса", "Признак типа ресурса", _
                                                    "Норма расхода ресурса на единицу объема работ", _
                                                    "Цена единицы ресурса нормативная", _
                                                    "Цена единицы ресурса фактическая", _
                                                    "Цена единицы ресурса местная"}

            ''' <summary>
            ''' Positions line up with FieldNames. There are lookups for the record code and for the
            ''' type flag at index 4, and Nothing for the free-text columns. The price and rate
            ''' columns after the type flag have no entry.
            ''' </summary>
            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues, Nothing, Nothing, _
                                                Nothing, New ResTypeValues}
            ''' <summary>
            ''' Six slots indexed by ETypeId. TypeNames fills 0 to 4, so slot 5 stays Nothing.
            ''' </summary>
            Private Shared m_TypeNames(5) As String
            Friend Enum ETypeId
                Salary = 0
                Machinery = 1
                Material = 2
                Equipment = 3
                MachinistSalary = 4
            End Enum
            ''' <summary>
            ''' Every read re-fills the shared array from the resource strings and returns that same
            ''' array instance to all callers.
            ''' </summary>
            Friend Shared ReadOnly Property TypeNames() As [String]()
                Get
                    m_TypeNames(0) = My.Resources.ObjectDependentStrings.TP_RESGROUP_SALARY
                    m_TypeNames(1) = My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINERY
                    m_TypeNames(2) = My.Resources.ObjectDependentStrings.TP_RESGROUP_MATERIAL
                    m_TypeNames(4) = My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINISTSALARY
                    m_TypeNames(3) = My.Resources.ObjectDependentStrings.TP_RESGROUP_EQUIPMENT
                    Return m_TypeNames
                End Get
            End Property
            ''' <summary>
            ''' Maps this resource's TypeId to an MS Project resource type through GetMSPResType.
            ''' </summary>
            Friend ReadOnly Property MSPResType As Microsoft.Office.Interop.MSProject.PjResourceTypes
                Get
                    Return GetMSPResType(TypeId)
                End Get
            End Property
            ''' <summary>
            ''' Material and Equipment become material resources. Salary, Machinery, MachinistSalary
            ''' and any other value become work resources.
            ''' </summary>
            Shared Function GetMSPResType(ByVal TypeId As Resource.ETypeId) As Microsoft.Office.Interop.MSProject.PjResourceTypes
                Return CInt(IIf(TypeId = ETypeId.Material Or TypeId = ETypeId.Equipment, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork))
            End Function
            ''' <summary>
            ''' Indexes TypeNames by the numeric value of TypeId.
            ''' </summary>
            ReadOnly Property TypeName() As String
                Get
                    Return TypeNames(TypeId)
                End Get
            End Property
            ''' <summary>
            ''' Calls the Loader's Init(Resource, Object) overload to fill the fields. Without a
            ''' loader, all fields keep defaults.
            ''' </summary>
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.Res)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            ''' <summary>
            ''' Создание ресурса из расценки
            ''' </summary>
            ''' <param name="tFields">Расценка</param>
            ''' <param name="workVolume">Объем работ, на который расчитывается коэффициент трудозатрат ресурса</param>
            Public Sub New(ByRef tFields As Position, Optional ByVal workVolume As Double = 1)
                ' FromTask marks resources derived from a priced position rather than read as
                ' resource records. The type is always Material.
                MyBase.New(RecordType.Res)
                FromTask = True
                Code = tFields.Code
                ' The name goes through Misc.ReplaceResForbiddenSymbols with the configured
                ' replacement symbol.
                Name = Misc.ReplaceResForbiddenSymbols(tFields.Name, SM.Smeta.replaceSymbol)
                Measure = tFields.Measure
                TypeId = ETypeId.Material
                ' NormPrice takes the first non-zero of material cost, corrected material cost,
                ' direct costs and corrected direct costs. For example, 0, 0, 150 and 160 give
                ' 150, and all zeros leave 0.
                NormPrice = tFields.MaterialCost
                If NormPrice = 0 Then NormPrice = tFields.MaterialCostWCorr
                If NormPrice = 0 Then NormPrice = tFields.DirectCosts
                If NormPrice = 0 Then NormPrice = tFields.DirectCostsWCorr
                ' FactPrice always takes the corrected material cost, even when that is 0 and
                ' NormPrice fell back to direct costs.
                FactPrice = tFields.MaterialCostWCorr
                ' The rate is the position's volume per unit of workVolume: WorkVolume 12 with
                ' workVolume 4 gives 3. A workVolume of 0 or less leaves RatePerVolume at 0.
                If workVolume > 0 Then
                    Me.RatePerVolume = tFields.WorkVolume / workVolume
                End If
            End Sub
            ''' <summary>
            ''' Copies the code, name, unit, type, prices, rate and FromTask. UASTS_ParentID and
            ''' TotalCost are not copied and stay at their defaults.
            ''' </summary>
            Public Sub New(ByVal res As Resource)
                MyBase.New(RecordType.Res)
                FromTask = res.FromTask
                Code = res.Code
                Name = res.Name
                Me.Measure = res.Measure
                TypeId = res.TypeId
                NormPrice = res.NormPrice
                Me.FactPrice = res.FactPrice
                Me.RegionalPrice = res.RegionalPrice
                Me.RatePerVolume = res.RatePerVolume
            End Sub
            ''' <summary>
            ''' Only Salary, Machinery and Material have captions; Equipment and MachinistSalary
            ''' have no entry here.
            ''' </summary>
            Public Class ResTypeValues : Inherits FieldAllowedValues
                Public Sub New()
                    values.Add(ETypeId.Salary, "ЗП")
                    values.Add(ETypeId.Machinery, "ЭММ")
                    values.Add(ETypeId.Material, "материал")
                End Sub
            End Class
            ''' <summary>
            ''' Code fills the first placeholder and Name the second, separated by a tab.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return (String.Format("ARPS.Resource: Name: {0}" & vbTab & " Name: {1}", Code, Name))
            End Function
        End Class
    End Class
End Namespace
