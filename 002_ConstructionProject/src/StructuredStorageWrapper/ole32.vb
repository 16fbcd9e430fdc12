Imports System.Runtime.InteropServices

Namespace StructuredStorageWrapper
''' <summary>
''' The structured-storage entry point of the system's OLE library.
''' </summary>
Public NotInheritable Class ole32

  ''' <summary>
  ''' Opens the storage (or, with STGFMT FILE and the property-set interface id, the property sets)
  ''' of the file pwcsName. Returns the HRESULT: 0 on success.
  ''' </summary>
  <DllImport("ole32.dll", CharSet:=CharSet.Unicode)>
  Public Shared Function StgOpenStorageEx(<MarshalAs(UnmanagedType.LPWStr)> ByVal pwcsName As String, ByVal grfMode As Integer, ByVal stgfmt As STGFMT,
                                          ByVal grfAttrs As Integer, ByVal pStgOptions As IntPtr, ByVal reserved2 As IntPtr, ByRef riid As Guid,
                                          <MarshalAs(UnmanagedType.Interface)> ByRef ppObjectOpen As IPropertySetStorage) As UInteger
  End Function

End Class
End Namespace
