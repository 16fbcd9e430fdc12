Imports System.Runtime.InteropServices

Namespace StructuredStorageWrapper
''' <summary>
''' One property set of a structured-storage file.
''' </summary>
<ComImport(), Guid("00000138-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IPropertyStorage
  ''' <summary>Reads the cpspec properties named in rgpspec into rgpropvar.</summary>
  Sub ReadMultiple(ByVal cpspec As UInteger, <MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=0)> ByVal rgpspec As PropSpec(),
                   <[Out](), MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=0)> ByVal rgpropvar As PropVariant())
End Interface
End Namespace
