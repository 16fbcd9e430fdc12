' Chooses the file format from the path's extension and hands the whole document to the matching
' writer or reader. ".xml" goes to ExcelXmlCreator and ".xlsx" to OpenXmlCreator. Loading returns
' a new document from the reader and does not fill this instance.
Imports System.IO

Namespace ExcelDocument
Public Class ExcelDoc

    Public WorkBook As ExcelBook

    Public Sub Save(ByVal filePath As String)
        ' GetExtension keeps the leading dot, so the cases compare against ".xml" and ".xlsx". Any
        ' other extension falls through and nothing is written.
        Dim FileExt As String = Path.GetExtension(filePath)
        Select Case FileExt
            Case ".xml"
                Me.SaveAsExcelXml(filePath)
            Case ".xlsx"
                Me.SaveAsOpenXml(filePath)
        End Select
    End Sub

    Public Sub SaveTo(ByVal filePath As String)
        Dim oxmlCr As New OpenXmlCreator()
        ' Passes this document to OpenXmlCreator.SaveToExisting so it is written into the file
        ' already at filePath.
        oxmlCr.SaveToExisting(filePath, Me)
    End Sub

    Public Sub SaveAsExcelXml(ByVal path As String)
        Dim XmlGenearator As New ExcelXmlCreator()
        XmlGenearator.Save(path, Me)
    End Sub

    Public Sub SaveAsOpenXml(ByVal path As String)
        Dim OXmlCreator As New OpenXmlCreator()
        OXmlCreator.Save(path, Me)
    End Sub

    Public Function Load(ByVal filePath As String) As ExcelDoc
        Dim FileExt As String = Path.GetExtension(filePath)
        ' An unrecognised extension returns Nothing, so callers must check the result before using
        ' it.
        Select Case FileExt
            Case ".xml"
                Load = Me.LoadFromExcelXml(filePath)
            Case ".xlsx"
                Load = Me.LoadFromOpenXml(filePath)
            Case Else
                Load = Nothing
        End Select
    End Function

    Public Function LoadFromExcelXml(ByVal path As String) As ExcelDoc
        Dim XmlGenearator As New ExcelXmlCreator()
        Return XmlGenearator.Load(path)
    End Function

    Public Function LoadFromOpenXml(ByVal path As String) As ExcelDoc
        Dim OXmlCreator As New OpenXmlCreator()
        Return OXmlCreator.Load(path)
    End Function

End Class
End Namespace
