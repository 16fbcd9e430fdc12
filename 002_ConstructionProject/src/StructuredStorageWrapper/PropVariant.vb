' Mirrors a 16-byte native property variant: a type tag at offset 0 and a value slot at offset 8.
Imports System.Runtime.InteropServices

Namespace StructuredStorageWrapper
<StructLayout(LayoutKind.Explicit, Size:=16)>
Public Structure PropVariant

    <FieldOffset(0)> Public variantType As Short

    ''' <summary>
    ''' These three fields overlap, so writing one overwrites the others.
    ''' </summary>
    <FieldOffset(8)> Public pointerValue As IntPtr

    <FieldOffset(8)> Public byteValue As Byte

    <FieldOffset(8)> Public longValue As Long

    Public Sub FromObject(obj As Object)

        ' Nothing and any non-string leave the structure unchanged.
        If Not obj Is Nothing Then
            If obj.GetType() Is GetType(String) Then
                variantType = &H1F
                ' The string is copied into unmanaged UTF-16 memory that the caller must later
                ' release with Marshal.FreeHGlobal.
                pointerValue = Marshal.StringToHGlobalUni(CStr(obj))
            End If
        End If
    End Sub

End Structure
End Namespace
