''' <summary>
''' Holds one validated visual-column setting: the task field it shows, the data type it links to,
''' how it matches resources, and whether it reads or writes assignments. The constructor converts
''' and checks each raw setting and throws with a resource message on the first invalid one, which
''' VCSettingsPool uses to drop that row.
''' </summary>
Public Class VisualColumn

    Public VisColumnField As Microsoft.Office.Interop.MSProject.PjField  ' Колонка на сводном плане или ЭСР
    Public OnPeriod As Boolean          ' Колонка для данных по периодам
    Public LinkedData As String         ' редактируемые данные, к примеру "Трудозатраты"
    Public IsGroup As Boolean           ' Признак группировки - по ресурсу или группе
    Public LinkParam As String          ' Столбец с наименованием группы или фио ресурса
    Public UpdateAction As ELinkWithAssn ' Действие с назначением

    Public Sub New(ByVal fieldName As String, ByVal onPeriod As Boolean, ByVal dataType As String, _
                   ByVal isGroup As Boolean, ByVal linkParam As String, ByVal linkWithAssn As String)
        VisColumnField = getVisColumnField(fieldName)
        Me.OnPeriod = onPeriod
        LinkedData = getLinkedData(dataType)
        Me.IsGroup = isGroup
        Me.LinkParam = getStringParam(linkParam)
        UpdateAction = getUpdateAction(linkWithAssn)
    End Sub

    Private Function getVisColumnField(ByVal fieldName As String) As Microsoft.Office.Interop.MSProject.PjField
        Try
            ' The field name is resolved against task fields by the running Project application;
            ' any failure is replaced by a message-only exception.
            Return PPInterop.application.FieldNameToFieldConstant(fieldName, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)
        Catch ex As Exception
            Throw New Exception(My.Resources.messages.VC_fieldName)
        End Try
    End Function
    Private Function getLinkedData(ByVal dataType As String) As String
        ' Rows.Contains searches the Name primary key of TP_VisualColumns.DataTypeTable, so "Work"
        ' passes once that table is filled, while an unlisted type throws.
        If TP_VisualColumns.DataTypeTable.Rows.Contains(dataType) Then
            getLinkedData = dataType
        Else
            Throw New Exception(My.Resources.messages.VC_type)
        End If
    End Function
    Private Function getStringParam(ByVal str As String) As String
        ' Nothing or an empty string is rejected, since GetColumns compares this value with
        ' resource names or groups.
        If str Is Nothing Or str = String.Empty Then
            Throw New Exception(My.Resources.messages.VC_string)
        End If
        Return str
    End Function
    Private Function getUpdateAction(ByVal readOrWrite As String) As ELinkWithAssn
        Select Case readOrWrite
            Case TP_VisualColumns.LinkWithAssn_ro
                Return ELinkWithAssn.RO
            ' RW is stored as WO, and OFF or any unknown text throws, so this method never yields
            ' ELinkWithAssn.Off.
            Case TP_VisualColumns.LinkWithAssn_wo, TP_VisualColumns.LinkWithAssn_rw
                Return ELinkWithAssn.WO
            Case Else
                Throw New Exception(My.Resources.messages.VC_save)
        End Select
    End Function

    Public Enum ELinkWithAssn As Byte
        Off = 0
        WO = 1
        RO = 2
    End Enum
End Class
