Imports System.Drawing.Bitmap
Imports System.Runtime.InteropServices


''' <summary>
''' Subclasses AxHost only to reach its protected GetIPictureFromPicture.
''' </summary>
Public Class IPictureDisp
	Inherits AxHost

	Public Sub New()
		MyBase.New("59EE46BA-677D-4d20-BF10-8D8067CB8B32")
	End Sub

    ''' <summary>
    ''' Any image is scaled to 16x16. Transparent parts become white because the white fill is drawn
    ''' first.
    ''' </summary>
    Public Shared Function FromImage(ByVal pImg As System.Drawing.Image) As stdole.IPictureDisp
        ' resize to 16x16 - ToOle menus requirement
        Dim b As New System.Drawing.Bitmap(16, 16)
        Dim g As Graphics = Graphics.FromImage(b)
        g.FillRectangle(System.Drawing.Brushes.White, 0, 0, 16, 16)
        g.DrawImage(pImg, 0, 0, 16, 16)
        g.Dispose()
        FromImage = CType(AxHost.GetIPictureFromPicture(b), stdole.IPictureDisp)
    End Function

    Public Shared Function MaskFromImage(ByVal pImg As System.Drawing.Image) As stdole.IPictureDisp
        'ToOLE XP Menu XP hack: create a mask in a way the gradient works
        'Once I've created the image mask, ToOLE SetOwnerDraw will be effective
        Dim B As New System.Drawing.Bitmap(16, 16)
        Dim g As Graphics = Graphics.FromImage(B)
        g.DrawImage(pImg, 0, 0, 16, 16)
        g.Dispose()
        Dim x, y, z As Integer
        Dim c As System.Drawing.Color
        ' Mask value is 255 minus alpha. Opaque pixels turn black, fully transparent pixels turn
        ' white, and alpha 200 gives gray 55.
        For x = 0 To 15
            For y = 0 To 15
                c = B.GetPixel(x, y)
                z = c.A()
                z = 255 - z
                B.SetPixel(x, y, Color.FromArgb(z, z, z))
            Next
        Next
        MaskFromImage = CType(AxHost.GetIPictureFromPicture(B), stdole.IPictureDisp)
    End Function

End Class
