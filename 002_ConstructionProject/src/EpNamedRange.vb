''' <summary>
''' Holds a name, style, optional field and absolute cell or range address; each constructor builds
''' the address from row and column numbers, then calls NewInstance.
''' </summary>
Public Class EpNamedRange

    Public Name As String
    Public Style As EpStyle
    Public Address As String
    Public Field As FieldDesc

    Public Sub New(name As String, style As EpStyle, Y As Integer, X As Integer, Optional ByVal field As FieldDesc = Nothing)
        ' Y is the row and X the column; True makes the address absolute, so Y=3, X=2 gives $B$3.
        Me.Address = OfficeOpenXml.ExcelCellBase.GetAddress(Y, X, True)
        NewInstance(name, style, field)
    End Sub

    Public Sub New(name As String, style As EpStyle, startY As Integer, startX As Integer, endY As Integer, endX As Integer, Optional ByVal field As FieldDesc = Nothing)
        Me.Address = OfficeOpenXml.ExcelCellBase.GetAddress(startY, startX, endY, endX, True)
        NewInstance(name, style, field)
    End Sub

    ''' <summary>
    ''' Leaves Address untouched, so calling it directly renames or restyles the range without
    ''' moving it.
    ''' </summary>
    Public Sub NewInstance(name As String, style As EpStyle, field As FieldDesc)
        Me.Name = name
        Me.Style = style
        Me.Field = field
    End Sub

End Class
