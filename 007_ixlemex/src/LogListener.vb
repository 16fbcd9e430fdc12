' Defines the operations every log sink must provide, and an XML implementation that keeps all
' records in memory until Flush. XMLLogListener holds one XmlDocument whose root Log element
' receives entries, errors and exceptions, each stamped with a local time attribute that has no
' offset. A non-empty parent name nests the new element under the latest existing element with
' that tag instead of the root. Flush writes the document to the given path plus .xml and starts a
' new empty one.
Imports System.Xml

Public MustInherit Class LogListener

    Public MustOverride Sub WriteEntry(ByVal value As Object, Optional ByVal entryName As String = "Entry", Optional ByVal name As String = "msg", Optional ByVal parent As String = "")

    Public MustOverride Sub WriteEntry(ByVal values() As Object, Optional ByVal entryName As String = "Entry", Optional ByVal names() As String = Nothing, Optional ByVal parent As String = "", Optional ByVal join As Boolean = False, Optional ByVal idAttr As String = "", Optional ByVal nameAttr As String = "")

    Public MustOverride Sub WriteError(ByVal msg As String, Optional ByVal errType As String = "", Optional ByVal details As String = "", Optional ByVal parent As String = "")

    Public MustOverride Sub WriteException(ByVal ex As Exception, Optional ByVal parent As String = "")

    Public MustOverride Sub Flush(ByVal fileName As String)

End Class

Public Class XMLLogListener

    Inherits LogListener

    Private xdoc As XmlDocument
    Private xroot As XmlElement

    Public Sub New()

        xdoc = New XmlDocument
        xdoc.LoadXml("<Log></Log>")
        xroot = xdoc.FirstChild

    End Sub

    Public Overrides Sub WriteEntry(ByVal value As Object, Optional ByVal entryName As String = "Entry", Optional ByVal name As String = "msg", Optional ByVal parent As String = "")

        ' Wraps the single value as a one-item entry with join set, so its attribute, named msg by
        ' default, sits directly on the entry element.
        WriteEntry(New Object() {value}, entryName, New String() {name}, parent, True)

    End Sub

    Public Overrides Sub WriteEntry(ByVal values() As Object, Optional ByVal entryName As String = "Entry", Optional ByVal names() As String = Nothing, Optional ByVal parent As String = "", Optional ByVal join As Boolean = False, Optional ByVal idAttr As String = "", Optional ByVal nameAttr As String = "")

        Dim xentry As XmlElement = xdoc.CreateElement(entryName)

        AddXAttribute(xentry, "time", XmlConvert.ToString(DateTime.Now, XmlDateTimeSerializationMode.Unspecified))

        Dim xvContainer As XmlElement
        If Not join Then
            xvContainer = xdoc.CreateElement("Values")
            xentry.AppendChild(xvContainer)
        End If

        Dim xv As XmlElement = xentry
        Dim iLastName As Boolean = False
        ' Without join, each value becomes a child F0, F1, ... of Values carrying one attribute;
        ' with join, all attributes go on the entry itself. The name comes from names with spaces
        ' turned to underscores, or is F plus the index when names is Nothing or too short. For
        ' example, values {"a", "", Nothing} with names {"x"} and no join give only <F0 x="a"/>.
        For i As Integer = 0 To values.Length - 1
            Dim val As Object = values(i)
            iLastName = False
            Dim name As String = "F" & i.ToString
            If Not names Is Nothing Then
                If i < names.Length Then
                    name = names(i)
                Else
                    iLastName = True
                End If
            End If
            ' Empty values past the end of names are dropped, but when names is Nothing every
            ' value is kept, even an empty one.
            If Not (iLastName AndAlso (val Is Nothing OrElse CStr(val) = "")) Then
                If Not join Then
                    xv = xdoc.CreateElement("F" & i.ToString)
                    xvContainer.AppendChild(xv)
                End If
                AddXAttribute(xv, name.Replace(" ", "_"), CStr(values(i)))
            End If
        Next

        If idAttr <> "" Then AddXAttribute(xentry, "id", idAttr)
        If nameAttr <> "" Then AddXAttribute(xentry, "name", nameAttr)

        Dim xparent As XmlElement = FindParent(parent)
        xparent.AppendChild(xentry)

    End Sub

    Public Overrides Sub WriteError(ByVal msg As String, Optional ByVal errType As String = "", Optional ByVal details As String = "", Optional ByVal parent As String = "")

        Dim xerror As XmlElement = xdoc.CreateElement("Error")
        AddXAttribute(xerror, "time", XmlConvert.ToString(System.DateTime.Now, XmlDateTimeSerializationMode.Unspecified))
        AddXAttribute(xerror, "type", errType)
        ' If either part is empty, the other goes straight in as text; only when both are given
        ' are they split into Message and Details children.
        If msg = "" Or details = "" Then
            xerror.InnerText = msg & details
        Else
            Dim xmsg As XmlElement = xdoc.CreateElement("Message")
            xmsg.InnerText = msg
            xerror.AppendChild(xmsg)
            Dim xdetails As XmlElement = xdoc.CreateElement("Details")
            xdetails.InnerText = details
            xerror.AppendChild(xdetails)
        End If

        Dim xparent As XmlElement = FindParent(parent)
        xparent.AppendChild(xerror)

    End Sub

    Public Overrides Sub WriteException(ByVal ex As Exception, Optional ByVal parent As String = "")

        Dim xex As XmlElement = xdoc.CreateElement("Exception")
        AddXAttribute(xex, "time", XmlConvert.ToString(DateTime.Now, XmlDateTimeSerializationMode.Unspecified))
        xex.InnerText = ex.ToString

        Dim xparent As XmlElement = FindParent(parent)

        xparent.AppendChild(xex)

    End Sub

    Public Overrides Sub Flush(ByVal fileName As String)
        ' An empty log writes no file; after saving, the document is reset so the next flush holds
        ' only later records.
        If xroot.ChildNodes.Count > 0 Then
            xdoc.Save(fileName & ".xml")
            xdoc.LoadXml("<Log></Log>")
            xroot = xdoc.FirstChild
        End If
    End Sub

    Private Function FindParent(ByVal parent As String) As XmlNode
        Dim xparent As XmlNode = xroot
        If parent <> "" Then
            ' GetElementsByTagName searches below the root in document order, so the last match is
            ' the element with that tag added most recently; with no match the record goes under
            ' the root.
            Dim pl As XmlNodeList = xroot.GetElementsByTagName(parent)
            ' Is parent found?
            If pl.Count > 0 Then
                xparent = pl(pl.Count - 1)
            End If
        End If
        Return xparent
    End Function

    Private Sub AddXAttribute(ByVal elem As XmlElement, ByVal name As String, ByVal value As String)
        elem.Attributes.Append(xdoc.CreateAttribute(name))
        elem.Attributes(name).Value = value
    End Sub

End Class
