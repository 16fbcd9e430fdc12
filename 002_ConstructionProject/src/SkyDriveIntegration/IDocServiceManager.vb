' Declares the operations a document-exchange service must offer: connecting, finding files and
' exchange folders, downloading, uploading, creating folders and deleting, each item described by
' a WebItemInfo.
Namespace SkyDriveIntegration
Public Interface IDocServiceManager
  Sub Connect()
  Function SearchFile(ByVal path As String) As WebItemInfo
  Function SearchExchangeFolder(ByVal path As String) As WebItemInfo
  Sub DownLoadFile(ByVal fileInfo As WebItemInfo, ByVal filePath As String)
  Function UploadWebFile(ByVal fileName As String, ByVal webFolder As WebItemInfo) As WebItemInfo
  Function CreateFolder(ByVal parent As WebItemInfo, ByVal folderName As String) As WebItemInfo
  Function CreateRootFolder(ByVal name As String) As WebItemInfo
  Sub DeleteFile(ByVal file As WebItemInfo)
  ''' <summary>
  ''' Reports an item's state as a WebDocStatus; members start at 1, so 0 matches none.
  ''' </summary>
  Function IsReadyForImport(ByVal itemInfo As WebItemInfo) As WebDocStatus
  ReadOnly Property ReadyRestriction() As Boolean
End Interface

Public Enum WebDocStatus As Integer
  Sent = 1
  Processing = 2
  Ready = 3
  NotFound = 4
  Received = 5
  SentByEmail = 6
End Enum
End Namespace
