' Interop types and constants for COM structured storage and OLE property sets: HRESULT codes,
' property-set and commit flags, storage formats, the PROPSPEC and STATPROPSETSTG layouts, and
' summary-information property ids. Values and field layouts mirror the Windows definitions and
' must keep those numbers.
Imports System.Runtime.InteropServices

Namespace StructuredStorageWrapper
Public Enum HResults As Integer
  S_OK = 0
  STG_E_FILEALREADYEXISTS = &H80030050
End Enum

Public Enum PROPSETFLAG As Integer
  [DEFAULT] = 0
  NONSIMPLE = 1
  ANSI = 2
  UNBUFFERED = 4
  CASE_SENSITIVE = 8
End Enum

<StructLayout(LayoutKind.Explicit, Size:=8, CharSet:=CharSet.Unicode)> _
Public Structure PropSpec
  ''' <summary>
  ''' As in the native PROPSPEC, ulKind tells whether Name_Or_ID holds a string pointer or a numeric
  ''' property id.
  ''' </summary>
  <FieldOffset(0)> Public ulKind As Integer
  <FieldOffset(4)> Public Name_Or_ID As IntPtr
End Structure

Public Structure STATPROPSETSTG
  Public fmtid As Guid
  Public clsid As Guid
  Public grfFlags As UInteger
  Public mtime As ComTypes.FILETIME
  Public ctime As ComTypes.FILETIME
  Public atime As ComTypes.FILETIME
  Public dwOSVersion As UInteger
End Structure

Public Enum STGC As Integer
  [DEFAULT] = 0
  OVERWRITE = 1
  ONLYIFCURRENT = 2
  DANGEROUSLYCOMMITMERELYTODISKCACHE = 4
  CONSOLIDATE = 8
End Enum

Public Enum STGFMT As Integer
  STORAGE = 0
  FILE = 3
  ANY = 4
  DOCFILE = 5
End Enum

Public Enum SummaryPropId As UInteger
  ''' <summary>
  ''' Ids start at 2 because property ids 0 and 1 are reserved in OLE property sets for the
  ''' dictionary and code page.
  ''' </summary>
  Title = 2UI
  Subject = 3UI
  Author = 4UI
  Keywords = 5UI
  Comments = 6UI
  Template = 7UI
  LastSavedBy = 8UI
  RevisionNumber = 9UI
  TotalEditingTime = 10UI
  LastPrinted = 11UI
  CreateDateTime = 12UI
  LastSaveDateTime = 13UI
  NumPages = 14UI
  NumWords = 15UI
  NumChars = 16UI
  Thumbnail = 17UI
  AppName = 18UI
  Security = 19UI
End Enum
End Namespace
