''' <summary>
''' Kind of a normative resource (PmNormResource.Type), in the order of ResourceType.GetById:
''' labour, material, costs.
''' </summary>
Public Enum PmResKind
    Labor = 0
    Material = 1
    Costs = 2
End Enum
