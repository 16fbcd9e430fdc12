''' <summary>
''' Предопределяет основные методы работы с почтой
''' </summary>
''' <remarks></remarks>
Public MustInherit Class EmailManager

    ''' <summary>
    ''' Common base type so that operations can return different result kinds.
    ''' </summary>
    Public MustInherit Class ExecResult
    End Class

    ''' <summary>
    ''' Класс-обвертка результата выполнения с передачей количества полученных документов
    ''' </summary>
    ''' <remarks></remarks>
    Public Class DocsReceivedResult
        Inherits ExecResult

        ''' <summary>
        ''' A count of zero, or a negative one, is reported with the "not received" message.
        ''' </summary>
        Private docsCount As Integer = 0

        Public Sub New(ByVal docsReceived As Integer)
            docsCount = docsReceived
        End Sub

        ''' <summary>
        ''' Перевод в строку с использованием локального языка
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function ToString() As String
            ' The localized text comes from resources, so the wording follows the UI language.
            If (docsCount > 0) Then
                Return String.Format(My.Resources.strings.Excel_ReceivedDocs, docsCount)
            Else
                Return My.Resources.strings.Excel_NotReceivedDocs
            End If
        End Function
    End Class

    ''' <summary>
    ''' Subclasses must set these names before building their tables. The values are used as column
    ''' names in the stored XML.
    ''' </summary>
    Public col_id As String
    Public col_fileName As String
    Public col_newFileName As String
    Public col_fullFileName As String
    Public col_senderEmail As String
    Public col_senderID As String
    Public col_senderName As String
    Public col_receivedDate As String
    Public col_processed As String

    ''' <summary>
    ''' Помечает документ как обработанный
    ''' </summary>
    ''' <param name="docId">Идентификатор документа</param>
    ''' <remarks></remarks>
    Public MustOverride Sub SetProcessed(ByVal docId As Integer)

    ''' <summary>
    ''' Удаляет обработанный документ
    ''' </summary>
    ''' <param name="docId">Идентификатор документа</param>
    ''' <remarks></remarks>
    Public Overridable Sub Delete(ByVal docId As Integer)

    End Sub

    ''' <summary>
    ''' Таблица с полученными документами
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public MustOverride ReadOnly Property IncomingDocs() As DataTable
End Class
