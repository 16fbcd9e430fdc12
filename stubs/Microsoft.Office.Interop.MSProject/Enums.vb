' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the enumerations, with the members that the code names. Field constants keep the host's
' numbering where the code or a file relies on a number (Notes, Hyperlink, Cost/Date/Duration,
' an assignment's Number20 and Text30); the others are numbered by kind and index so each
' field has its own constant.
Namespace Microsoft.Office.Interop.MSProject

    Public Enum PjAlignment
        pjCenter = 1
        pjRight = 2
    End Enum

    Public Enum PjAssignmentField
        pjAssignmentActualCost = 255855545
        pjAssignmentActualFinish = 255855546
        pjAssignmentActualOvertimeCost = 255855547
        pjAssignmentActualOvertimeWork = 255855548
        pjAssignmentActualStart = 255855549
        pjAssignmentActualWork = 255855550
        pjAssignmentNumber20 = 255852756
        pjAssignmentResourceID = 205523903
        pjAssignmentText30 = 255852781
        pjAssignmentTaskID = 188746688
    End Enum

    Public Enum PjAssignmentTimescaledData
        pjAssignmentTimescaledActualCost = 0
        pjAssignmentTimescaledActualWork = 1
        pjAssignmentTimescaledBaseline10Cost = 2
        pjAssignmentTimescaledBaseline10Work = 3
        pjAssignmentTimescaledBaseline1Cost = 4
        pjAssignmentTimescaledBaseline1Work = 5
        pjAssignmentTimescaledBaseline2Cost = 6
        pjAssignmentTimescaledBaseline2Work = 7
        pjAssignmentTimescaledBaseline3Cost = 8
        pjAssignmentTimescaledBaseline3Work = 9
        pjAssignmentTimescaledBaseline4Cost = 10
        pjAssignmentTimescaledBaseline4Work = 11
        pjAssignmentTimescaledBaseline5Cost = 12
        pjAssignmentTimescaledBaseline5Work = 13
        pjAssignmentTimescaledBaseline6Cost = 14
        pjAssignmentTimescaledBaseline6Work = 15
        pjAssignmentTimescaledBaseline7Cost = 16
        pjAssignmentTimescaledBaseline7Work = 17
        pjAssignmentTimescaledBaseline8Cost = 18
        pjAssignmentTimescaledBaseline8Work = 19
        pjAssignmentTimescaledBaseline9Cost = 20
        pjAssignmentTimescaledBaseline9Work = 21
        pjAssignmentTimescaledBaselineCost = 22
        pjAssignmentTimescaledBaselineWork = 23
        pjAssignmentTimescaledCost = 24
        pjAssignmentTimescaledCumulativeActualWork = 25
        pjAssignmentTimescaledCumulativeWork = 26
        pjAssignmentTimescaledPeakUnits = 27
        pjAssignmentTimescaledWork = 28
    End Enum

    Public Enum PjBaselines
        pjBaseline = 0
        pjBaseline1 = 1
        pjBaseline2 = 2
        pjBaseline3 = 3
    End Enum

    Public Enum PjCalculation
        pjAutomatic = -1
        pjManual = 0
    End Enum

    Public Enum PjColor
        pjGray = 0
    End Enum

    Public Enum PjConstraint
        pjALAP = 1
        pjASAP = 0
        pjFNLT = 7
        pjMFO = 3
        pjMSO = 2
        pjSNET = 4
        pjSNLT = 5
        pjFNET = 6
    End Enum

    Public Enum PjCostRateTable
        pjCostRateTableA = 0
        pjCostRateTableB = 1
    End Enum

    Public Enum PjCustomField
        pjCustomResourceFlag17 = 205522993
        pjCustomResourceOutlineCode1 = 205523017
        pjCustomResourceOutlineCode10 = 205523026
        pjCustomResourceOutlineCode2 = 205523018
        pjCustomResourceOutlineCode3 = 205523019
        pjCustomResourceOutlineCode4 = 205523020
        pjCustomResourceOutlineCode5 = 205523021
        pjCustomResourceOutlineCode6 = 205523022
        pjCustomResourceOutlineCode7 = 205523023
        pjCustomResourceOutlineCode8 = 205523024
        pjCustomResourceOutlineCode9 = 205523025
        pjCustomResourceText1 = 205522897
        pjCustomResourceText10 = 205522906
        pjCustomResourceText11 = 205522907
        pjCustomResourceText12 = 205522908
        pjCustomResourceText13 = 205522909
        pjCustomResourceText14 = 205522910
        pjCustomResourceText15 = 205522911
        pjCustomResourceText16 = 205522912
        pjCustomResourceText17 = 205522913
        pjCustomResourceText18 = 205522914
        pjCustomResourceText19 = 205522915
        pjCustomResourceText2 = 205522898
        pjCustomResourceText20 = 205522916
        pjCustomResourceText21 = 205522917
        pjCustomResourceText22 = 205522918
        pjCustomResourceText23 = 205522919
        pjCustomResourceText24 = 205522920
        pjCustomResourceText25 = 205522921
        pjCustomResourceText26 = 205522922
        pjCustomResourceText27 = 205522923
        pjCustomResourceText28 = 205522924
        pjCustomResourceText29 = 205522925
        pjCustomResourceText3 = 205522899
        pjCustomResourceText30 = 205522926
        pjCustomResourceText4 = 205522900
        pjCustomResourceText5 = 205522901
        pjCustomResourceText6 = 205522902
        pjCustomResourceText7 = 205522903
        pjCustomResourceText8 = 205522904
        pjCustomResourceText9 = 205522905
        pjCustomTaskCost1 = 188743786
        pjCustomTaskCost10 = 188743944
        pjCustomTaskCost2 = 188743787
        pjCustomTaskCost3 = 188743788
        pjCustomTaskCost4 = 188743938
        pjCustomTaskCost5 = 188743939
        pjCustomTaskCost6 = 188743940
        pjCustomTaskCost7 = 188743941
        pjCustomTaskCost8 = 188743942
        pjCustomTaskCost9 = 188743943
        pjCustomTaskDate1 = 188743945
        pjCustomTaskDate10 = 188743954
        pjCustomTaskDate2 = 188743946
        pjCustomTaskDate3 = 188743947
        pjCustomTaskDate4 = 188743948
        pjCustomTaskDate5 = 188743949
        pjCustomTaskDate6 = 188743950
        pjCustomTaskDate7 = 188743951
        pjCustomTaskDate8 = 188743952
        pjCustomTaskDate9 = 188743953
        pjCustomTaskDuration1 = 188743783
        pjCustomTaskDuration10 = 188743961
        pjCustomTaskDuration2 = 188743784
        pjCustomTaskDuration3 = 188743785
        pjCustomTaskDuration4 = 188743955
        pjCustomTaskDuration5 = 188743956
        pjCustomTaskDuration6 = 188743957
        pjCustomTaskDuration7 = 188743958
        pjCustomTaskDuration8 = 188743959
        pjCustomTaskDuration9 = 188743960
        pjCustomTaskFinish1 = 188743733
        pjCustomTaskFinish10 = 188745890
        pjCustomTaskFinish2 = 188745882
        pjCustomTaskFinish3 = 188745883
        pjCustomTaskFinish4 = 188745884
        pjCustomTaskFinish5 = 188745885
        pjCustomTaskFinish6 = 188745886
        pjCustomTaskFinish7 = 188745887
        pjCustomTaskFinish8 = 188745888
        pjCustomTaskFinish9 = 188745889
        pjCustomTaskFlag1 = 188745761
        pjCustomTaskFlag10 = 188745770
        pjCustomTaskFlag11 = 188745771
        pjCustomTaskFlag12 = 188745772
        pjCustomTaskFlag13 = 188745773
        pjCustomTaskFlag14 = 188745774
        pjCustomTaskFlag15 = 188745775
        pjCustomTaskFlag16 = 188745776
        pjCustomTaskFlag17 = 188745777
        pjCustomTaskFlag18 = 188745778
        pjCustomTaskFlag19 = 188745779
        pjCustomTaskFlag2 = 188745762
        pjCustomTaskFlag20 = 188745780
        pjCustomTaskFlag3 = 188745763
        pjCustomTaskFlag4 = 188745764
        pjCustomTaskFlag5 = 188745765
        pjCustomTaskFlag6 = 188745766
        pjCustomTaskFlag7 = 188745767
        pjCustomTaskFlag8 = 188745768
        pjCustomTaskFlag9 = 188745769
        pjCustomTaskNumber1 = 188745721
        pjCustomTaskNumber10 = 188745730
        pjCustomTaskNumber11 = 188745731
        pjCustomTaskNumber12 = 188745732
        pjCustomTaskNumber13 = 188745733
        pjCustomTaskNumber14 = 188745734
        pjCustomTaskNumber15 = 188745735
        pjCustomTaskNumber16 = 188745736
        pjCustomTaskNumber17 = 188745737
        pjCustomTaskNumber18 = 188745738
        pjCustomTaskNumber19 = 188745739
        pjCustomTaskNumber2 = 188745722
        pjCustomTaskNumber20 = 188745740
        pjCustomTaskNumber3 = 188745723
        pjCustomTaskNumber4 = 188745724
        pjCustomTaskNumber5 = 188745725
        pjCustomTaskNumber6 = 188745726
        pjCustomTaskNumber7 = 188745727
        pjCustomTaskNumber8 = 188745728
        pjCustomTaskNumber9 = 188745729
        pjCustomTaskOutlineCode1 = 188745801
        pjCustomTaskOutlineCode10 = 188745810
        pjCustomTaskOutlineCode2 = 188745802
        pjCustomTaskOutlineCode3 = 188745803
        pjCustomTaskOutlineCode4 = 188745804
        pjCustomTaskOutlineCode5 = 188745805
        pjCustomTaskOutlineCode6 = 188745806
        pjCustomTaskOutlineCode7 = 188745807
        pjCustomTaskOutlineCode8 = 188745808
        pjCustomTaskOutlineCode9 = 188745809
        pjCustomTaskStart1 = 188743732
        pjCustomTaskStart10 = 188745850
        pjCustomTaskStart2 = 188745842
        pjCustomTaskStart3 = 188745843
        pjCustomTaskStart4 = 188745844
        pjCustomTaskStart5 = 188745845
        pjCustomTaskStart6 = 188745846
        pjCustomTaskStart7 = 188745847
        pjCustomTaskStart8 = 188745848
        pjCustomTaskStart9 = 188745849
        pjCustomTaskText1 = 188743731
        pjCustomTaskText10 = 188745690
        pjCustomTaskText11 = 188745691
        pjCustomTaskText12 = 188745692
        pjCustomTaskText13 = 188745693
        pjCustomTaskText14 = 188745694
        pjCustomTaskText15 = 188745695
        pjCustomTaskText16 = 188745696
        pjCustomTaskText17 = 188745697
        pjCustomTaskText18 = 188745698
        pjCustomTaskText19 = 188745699
        pjCustomTaskText2 = 188745682
        pjCustomTaskText20 = 188745700
        pjCustomTaskText21 = 188745701
        pjCustomTaskText22 = 188745702
        pjCustomTaskText23 = 188745703
        pjCustomTaskText24 = 188745704
        pjCustomTaskText25 = 188745705
        pjCustomTaskText26 = 188745706
        pjCustomTaskText27 = 188745707
        pjCustomTaskText28 = 188745708
        pjCustomTaskText29 = 188745709
        pjCustomTaskText3 = 188745683
        pjCustomTaskText30 = 188745710
        pjCustomTaskText4 = 188745684
        pjCustomTaskText5 = 188745685
        pjCustomTaskText6 = 188745686
        pjCustomTaskText7 = 188745687
        pjCustomTaskText8 = 188745688
        pjCustomTaskText9 = 188745689
    End Enum

    Public Enum PjCustomFieldAttribute
        pjFieldAttributeNone = 0
    End Enum

    Public Enum PjCustomOutlineCodeSequence
        pjCustomOutlineCodeCharacters = 3
    End Enum

    Public Enum PjEarnedValueMethod
        pjPercentComplete = 0
        pjPhysicalPercentComplete = 1
    End Enum

    Public Enum PjExceptionItem
        pjItemSunday = 3
    End Enum

    Public Enum PjExceptionPosition
        pjLast = 4
    End Enum

    Public Enum PjExceptionType
        pjDaily = 0
        pjMonthlyMonthDay = 1
        pjMonthlyPositional = 2
        pjWeekly = 3
        pjYearlyMonthDay = 4
        pjYearlyPositional = 5
    End Enum

    Public Enum PjField
        pjResourceCode = 205523905
        pjResourceGroup = 205523906
        pjResourceMaterialLabel = 205523907
        pjResourceName = 205523908
        pjResourceOutlineCode1 = 205523017
        pjResourceOutlineCode10 = 205523026
        pjResourceOutlineCode2 = 205523018
        pjResourceOutlineCode3 = 205523019
        pjResourceOutlineCode4 = 205523020
        pjResourceOutlineCode5 = 205523021
        pjResourceOutlineCode6 = 205523022
        pjResourceOutlineCode7 = 205523023
        pjResourceOutlineCode8 = 205523024
        pjResourceOutlineCode9 = 205523025
        pjResourceText1 = 205522897
        pjTaskDuration = 188746693
        pjTaskDurationText = 188746694
        pjTaskFlag20 = 188745780
        pjTaskName = 188746695
        pjTaskNumber20 = 188745740
        pjTaskOutlineCode1 = 188745801
        pjTaskOutlineCode10 = 188745810
        pjTaskOutlineCode2 = 188745802
        pjTaskOutlineCode3 = 188745803
        pjTaskOutlineCode4 = 188745804
        pjTaskOutlineCode5 = 188745805
        pjTaskOutlineCode6 = 188745806
        pjTaskOutlineCode7 = 188745807
        pjTaskOutlineCode8 = 188745808
        pjTaskOutlineCode9 = 188745809
        pjTaskResourceNames = 188746696
        pjTaskText1 = 188743731
        pjTaskUniqueID = 188746697
    End Enum

    Public Enum PjFieldType
        pjProject = 2
        pjResource = 1
        pjTask = 0
    End Enum

    Public Enum PjFileFormat
        pjMPP = 0
        pjMPT = 1
    End Enum

    Public Enum PjListOrder
        pjListOrderAscending = 0
    End Enum

    Public Enum PjNewTasksStartOnDate
        pjProjectDate = 0
    End Enum

    Public Enum PjNote
        pjTaskNoteText = 0
    End Enum

    Public Enum PjPlacement
        pjAfter = 1
        pjAfterWithSpace = 3
        pjBefore = 0
        pjBeforeWithSpace = 2
    End Enum

    Public Enum PjPoolOpen
        pjPromptPool = 0
    End Enum

    Public Enum PjProjectType
        pjProjectTypeEnterpriseCheckedOut = 2
        pjProjectTypeEnterpriseReadOnly = 3
        pjProjectTypeNonEnterprise = 0
        pjProjectTypeUnsaved = 1
    End Enum

    Public Enum PjResourceTimescaledData
        pjResourceTimescaledCumulativeWork = 0
        pjResourceTimescaledWork = 1
    End Enum

    Public Enum PjResourceTypes
        pjResourceTypeCost = 2
        pjResourceTypeMaterial = 1
        pjResourceTypeWork = 0
    End Enum

    Public Enum PjSaveType
        pjDoNotSave = 0
        pjPromptSave = 2
        pjSave = 1
    End Enum

    Public Enum PjSummaryCalc
        pjCalcNone = 0
    End Enum

    Public Enum PjTaskFixedType
        pjFixedDuration = 1
        pjFixedUnits = 0
        pjFixedWork = 2
    End Enum

    Public Enum PjTaskLinkType
        pjFinishToFinish = 0
        pjFinishToStart = 1
        pjStartToFinish = 2
        pjStartToStart = 3
    End Enum

    Public Enum PjTaskTimescaledData
        pjTaskTimescaledActualWork = 0
        pjTaskTimescaledBaseline10Cost = 1
        pjTaskTimescaledBaseline4Cost = 2
        pjTaskTimescaledBaseline4Work = 3
        pjTaskTimescaledBaseline5Cost = 4
        pjTaskTimescaledBaseline6Cost = 5
        pjTaskTimescaledBaseline6Work = 6
        pjTaskTimescaledBaseline7Cost = 7
        pjTaskTimescaledBaseline7Work = 8
        pjTaskTimescaledBaseline8Cost = 9
        pjTaskTimescaledBaseline9Cost = 10
        pjTaskTimescaledWork = 11
    End Enum

    Public Enum PjTimescaleUnit
        pjTimescaleDays = 6
        pjTimescaleHalfYears = 1
        pjTimescaleHours = 7
        pjTimescaleMinutes = 8
        pjTimescaleMonths = 3
        pjTimescaleQuarters = 2
        pjTimescaleThirdsOfMonths = 4
        pjTimescaleWeeks = 5
        pjTimescaleYears = 0
    End Enum

    Public Enum PjUnit
        pjDay = 7
        pjHour = 5
    End Enum

    Public Enum PjValueListItem
        pjValueListDescription = 0
        pjValueListValue = 1
    End Enum

    Public Enum PjWorkContourType
        pjFlat = 0
    End Enum

    Public Enum PJTaskOutlineShowLevel
        pjTaskOutlineShowLevelMax = 0
    End Enum

    Public Enum PjSaveBaselineFrom
        pjCopyCurrent = 0
    End Enum

    Public Enum PjSaveBaselineTo
        pjIntoBaseline = 10
    End Enum

End Namespace
