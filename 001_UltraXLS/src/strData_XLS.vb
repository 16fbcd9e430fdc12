' Declares shared enumerations for table kinds, script kinds, license tiers and grid navigation
' directions.
Imports Microsoft.VisualBasic

Public Enum TableTypeEnum
    Master = 0
    Detail
    TimeScale
    None
    ''' <summary>
    ''' Implicit numbering continues from Master = 0, so Resources is 4.
    ''' </summary>
    Resources
End Enum
Public Enum ScriptTypeEnum
    View
    Trigger
    MasterProc
End Enum
Public Enum LicenseTypeEnum
    EDU = 1
    STD = 2
    PRO = 10
End Enum
Public Enum DgvNavigationEnum
    Up = 0
    Down
End Enum
