Imports System.IO
Imports Microsoft.Office.Interop
Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>
        ''' Базовый класс для загрузки смет 
        ''' </summary>
        Public MustInherit Class Loader
            ''' <summary>
            ''' Result of one attempt to read document-specific settings. ReadSmetaDocSettings
            ''' repeats the attempt while TryAgain comes back.
            ''' </summary>
            Enum ReadSmetaDocSettingsStatus
                Ok
                TryAgain
                Cancel
            End Enum
            ''' <summary>
            ''' Сделанные записей (не шаблона) в форме 
            ''' </summary>
            Public MustOverride Function SaveDataSet(ByVal ds As dsARPS, Optional ByVal localSmetaID As Guid? = Nothing) As Boolean
            ''' <summary>
            ''' Предустановки в форме записей (не шаблона) 
            ''' </summary>
            Public MustOverride Function ReadDataSet(ByVal ds As dsARPS, Optional ByVal localSmetaID As Guid? = Nothing) As Boolean
            ''' <summary>
            ''' Вернуть ARPSDoc
            ''' </summary>
            Protected doc As ARPSDoc
            ''' <summary>
            ''' There is one Init overload per record type. Each record constructor calls the
            ''' overload matching its own type with the raw data, so the concrete loader decides how
            ''' data maps onto fields.
            ''' </summary>
            Public MustOverride Sub Init(ByVal r As StdID, ByVal data As Object) 'Проинициализировать расчет
            Public MustOverride Sub Init(ByVal r As DocumentID, ByVal data As Object) 'Проинициализировать заголовок сметы
            Public MustOverride Sub Init(ByVal r As Comment, ByVal data As Object)
            Public MustOverride Sub Init(ByVal r As Chapter, ByVal data As Object)
            Public MustOverride Sub Init(ByVal r As Position, ByVal data As Object) ' смета позиции сметы
            Public MustOverride Sub Init(ByVal r As Resource, ByVal data As Object)
            Public MustOverride Sub Init(ByVal r As Coeff, ByVal data As Object)
            Public MustOverride Sub Init(ByVal r As LimitCost, ByVal data As Object)
            ''' <summary>
            ''' Определить путь к документу (Diff для каждого способа сохранения)
            ''' </summary>
            Public MustOverride Function FindSmeta() As Boolean
            ''' <summary>
            ''' Общие функции загрузки
            ''' <para>Параметры из файла</para>
            ''' </summary>
            Public MustOverride Function LoadARPS() As Boolean
            ''' <summary>
            ''' Задаем настройки уникальные для различных загрузок
            ''' Вызываем в Load перед тем как сделать чтобы отображалась форма, вызывается после 
            ''' </summary>
            Public MustOverride Sub SetLoadSettings()
            ''' <summary>
            ''' Проверяем типа Smeta.LoadSource на наличие формата необходимого для целевого объекта, чтобы не выдол не то являе 
            ''' </summary>
            Public MustOverride Function IsSourceFormatOk() As Boolean
            ''' <summary>
            ''' Default does nothing and reports success; loaders with templates override it.
            ''' </summary>
            Public Overridable Function SaveTemplate(ByVal ds As dsARPS) As Boolean
                Return True
            End Function

            Public Overridable Function ReadTemplate(ByVal ds As dsARPS) As Boolean
                Return True
            End Function
            ''' <summary>
            ''' Runs the load in a fixed order: locate the source, apply settings, read document
            ''' settings, parse, merge edited values, then prepare. If FindSmeta fails, nothing else
            ''' runs and False is returned.
            ''' </summary>
            Public Overridable Function Load() As Boolean
                If Not FindSmeta() Then
                    Return False
                End If
                SetLoadSettings() 'Вместо SetFilePath
                ' May show the editing dialog until the settings are read. Its status is not
                ' returned, so loading continues even after Cancel.
                ReadSmetaDocSettings()
                ' The result is kept but not checked yet. Stored edits are still read into the
                ' dataset and merged into doc even when parsing failed.
                Dim ret As Boolean = LoadARPS()
                Dim ds As New dsARPS
                If ReadDataSet(ds) Then
                    doc.LoadEdited(ds)
                End If
                ' Prepare runs only after a successful LoadARPS, and that same flag is the
                ' method's result.
                If ret Then doc.Prepare()
                Return ret
            End Function
            Sub New(ByVal doc As ARPSDoc)
                Me.doc = doc
            End Sub
            ''' <summary>
            ''' Имеет смысл вызывать после того как задали параметры загрузчика 
            ''' </summary>
            Public Shared Function Create(ByVal doc As ARPSDoc, Optional ByVal smeta As Object = Nothing) As Loader
                ' The concrete loader follows the global SM.Smeta.LoadSource, not the type of
                ' smeta. The smeta argument only overrides the path or the database id.
                Dim ret As Loader = Nothing
                Select Case SM.Smeta.LoadSource
                    Case SmetaSettings.LoadSources.FileARPS110
                        Dim smetaPath As String = SM.SmetaFilePath
                        ' smeta is an Object converted to String for this check. Nothing or an
                        ' empty string keeps SM.SmetaFilePath.
                        If Not String.IsNullOrEmpty(smeta) Then
                            smetaPath = CStr(smeta)
                        End If
                        ret = New ARPS(smetaPath, doc)
                    Case SmetaSettings.LoadSources.DBARPS110Plus
                        ' -1 is used when no id is given.
                        Dim smetaId As Integer = -1 'SUNRGRI_ID
                        If Not smeta Is Nothing Then
                            smetaId = CInt(smeta)
                        End If
                        ret = New DBSmetaLoader(UltraXLS.CommonMisc.db, doc, smetaId)
                    Case SmetaSettings.LoadSources.FileUA_STSxml
                        Dim smetaPath As String = SM.SmetaFilePath
                        If Not String.IsNullOrEmpty(smeta) Then
                            smetaPath = CStr(smeta)
                        End If
                        ' This loader receives only the path; doc is not passed to it.
                        ret = New UASTS(smetaPath)
                    Case Else
                        ' Unsupported sources warn the user with a message box and return Nothing,
                        ' so callers must test for Nothing. IsFormatOK can also trigger this
                        ' message.
                        MsgBox(My.Resources.messages.SmetaNotSupported, MsgBoxStyle.Exclamation)
                        ret = Nothing
                End Select
                Return ret 'Возвращаем Nothing если не найдено
            End Function
            ''' <summary>
            ''' Проверяет на наличие файла (doesn't exists by default) 
            ''' </summary>
            ''' <remarks>
            ''' Если в SM.SmetaFilePath не содержится файла, то возвращает False
            ''' </remarks>
            Public Shared Function IsFormatOK() As Boolean
                ' UA STS XML is checked here directly: the format counts as OK exactly when the
                ' document parses as XML.
                If SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileUA_STSxml Then
                    Dim xdoc As New Xml.XmlDocument
                    ' URLs are fetched through an XmlUrlResolver carrying the current user's
                    ' default credentials. Any failure while reading or parsing returns False.
                    If SM.SmetaFilePath.StartsWith("http://") OrElse _
                    SM.SmetaFilePath.StartsWith("https://") Then
                        Dim settings As New Xml.XmlReaderSettings()
                        Dim XnResolver As New Xml.XmlUrlResolver
                        XnResolver.Credentials = System.Net.CredentialCache.DefaultCredentials
                        settings.XmlResolver = XnResolver
                        Try
                            Using reader As Xml.XmlReader = Xml.XmlReader.Create(SM.SmetaFilePath, settings)
                                xdoc.Load(reader)
                            End Using
                        Catch
                            Return False
                        End Try
                    Else
                        ' Local paths go straight to XmlDocument.Load, so a missing file or
                        ' malformed XML raises and returns False.
                        Try
                            xdoc.Load(SM.SmetaFilePath)
                        Catch ex As Exception
                            Return False
                        End Try
                    End If
                    Return True
                Else
                    ' Other sources build a loader with no document, used only for its
                    ' IsSourceFormatOk check. When Create returns Nothing, the check fails.
                    Dim loader As Loader = Create(Nothing)
                    If Not loader Is Nothing Then
                        Return loader.IsSourceFormatOk()
                    Else
                        Return False
                    End If
                End If
            End Function
            Private Sub ReadSmetaDocSettings()
                ' Loops while the subclass asks for another attempt; Ok and Cancel both end it.
                Dim TryAgain As ReadSmetaDocSettingsStatus = ReadSmetaDocSettingsStatus.Cancel
                Do
                    TryAgain = ReadSmetaDocumentSettings()
                    If TryAgain = ReadSmetaDocSettingsStatus.TryAgain Then
                        ' If an ARPSEdit dialog is already open, retrying stops instead of opening
                        ' a second one, and the loop ends with TryAgain as the last status.
                        If ARPSEdit.DialogOpened Then Exit Do
                        Dim f As New ARPSEdit
                        ' The modal dialog lets the user adjust settings, and closing it always
                        ' leads to another read attempt.
                        f.ShowDialog()
                    End If
                Loop While TryAgain = ReadSmetaDocSettingsStatus.TryAgain
            End Sub
            ''' <returns>
            ''' --0 - OK
            ''' --1 - необходимо повторить
            ''' --2 Отменить чтение
            ''' </returns>
            Public MustOverride Function ReadSmetaDocumentSettings() As ReadSmetaDocSettingsStatus 'Считываем специальные настройки
        End Class
    End Class
End Namespace
