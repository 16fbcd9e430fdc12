''' <summary>
''' Plain enumerations shared across the program for configuration targets, languages, licences, web
''' service replies, export and load modes, statuses and styles.
''' </summary>
Public Enum ConditionalFormattingIndexes As Integer
  MarkFactIfCommentFilled = 0
  ''' <summary>
  ''' Count equals the number of indexes listed before it, so it works as an array length and must
  ''' grow when an index is added.
  ''' </summary>
  Count = 1
End Enum

Public Enum EnumConfigDestination As Integer
  user = 0
  org = 1
  project = 2
End Enum

Public Enum EnumLanguage As Integer
  ''' <summary>
  ''' Values are Windows locale identifiers; 1033 is en-US.
  ''' </summary>
  RU = 1049
  EN = 1033
  UK = 1058
  ''' <summary>No particular language (not a locale).</summary>
  Any = 0
End Enum

Public Enum EnumLicenseType As Integer
  EDU = -1
  STD = 0
  PRO = 1
End Enum

''' <summary>
''' Numbers differ from EnumWSError for the same names, so casting one enum to the other changes the
''' meaning: WsSIDNotFound is 4 here, and 4 in EnumWSError is WsIpConflict.
''' </summary>
Public Enum EnumWSResponse As Integer
  WsError = 0
  WsOk = 1
  WsFieldEmpty = 2
  WsUserDuplicate = 3
  WsSIDNotFound = 4
  WsSIDOutDated = 5
  WsIpConflict = 6
  WsLicenseNotFound = 7
  WsAccessDenied = 8
  WsConfigTypeNotFound = 10
  WsWrongConfigType = 11
  WsCompanyNotFound = 17
  WsCantSave = 19
  WsConfigNotFound = 20
  WsSIDSaveError = 30
  WsSIDCreateError = 31
  WsUserNotFound = 70
  WsTemplateNotFound = 14
End Enum

Public Enum EpStyle As Integer
  Project = 0
  Header = 1
  Task = 2
  Field = 3
  DateCell = 4
  None = 5
End Enum

Friend Enum ExcelExportType As Integer
  OneSchema = 0
  WBS = 1
  Bulk = 2
  Report = 3
  Inbox = 4
End Enum

Public Enum ExcelLoadType As Integer
  Base = 0
  Receiver = 1
End Enum

Public Enum PeriodStatus As Integer
  open = 0
  closed = 1
End Enum

Public Enum STMUsageAction As Integer
  OpenForm = 0
  LoadData = 1
End Enum

Public Enum SyncFolderProcessEnum As Integer
  Sent = 0
  Recieved = 1
End Enum

Public Enum TimescaledValueType As Integer
  None = -1
  Resource = 0
  Group = 1
  Difference = 2
End Enum

Public Enum UpdateStatuses As Integer
  ''' <summary>
  ''' None is Integer.MinValue, below every other member, so it never collides with the negative
  ''' codes -3 to -1.
  ''' </summary>
  None = Integer.MinValue
  ChangedInKROSS = -3
  NotReloadedToKROSS = -2
  NotLoaded = -1
  NotChanged = 0
  Changed = 1
  Merged = 2
  Applyed = 3
End Enum

''' <summary>Error codes the configuration web service answers with (WebServiceManager.ShowError).</summary>
Public Enum EnumWSError As Integer
  WsFieldEmpty = 1
  WsSIDNotFound = 2
  WsSIDOutDated = 3
  WsIpConflict = 4
  WsLicenseNotFound = 5
  WsAccessDenied = 6
  WsCantSave = 7
  WsWrongConfigType = 8
  WsConfigTypeNotFound = 9
  WsCompanyNotFound = 10
  WsConfigNotFound = 11
  WsSIDSaveError = 12
  WsSIDCreateError = 13
  WsTemplateNotFound = 14
  WsUserNotFound = 15
  WsUserDuplicate = 16
End Enum
