' Stand-in for the OLE automation library stdole: the picture interface that the ribbon's
' getImage callbacks hand to the host.
Namespace stdole
    Public Interface IPictureDisp
    End Interface
End Namespace
