Imports System.Runtime.InteropServices

Namespace StructuredStorageWrapper
''' <summary>
''' The property sets of a structured-storage file. The methods stand in their interface order, up
''' to the one callers use.
''' </summary>
<ComImport(), Guid("0000013A-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IPropertySetStorage
  Sub Create(ByRef rfmtid As Guid, ByRef pclsid As Guid, ByVal grfFlags As PROPSETFLAG, ByVal grfMode As Integer, ByRef ppprstg As IPropertyStorage)
  ''' <summary>Opens the property set rfmtid; a failure HRESULT is thrown as an exception.</summary>
  Sub Open(ByRef rfmtid As Guid, ByVal grfMode As Integer, ByRef ppprstg As IPropertyStorage)
End Interface
End Namespace
