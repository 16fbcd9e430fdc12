' Builds an XML settings document in memory under a single settings root element. AppendSetting
' adds one name/value element per call, and Save writes the whole document to the file path,
' reporting success or failure in a message box.
Imports System.Xml

Friend Class AppSettings
    Friend path As String = My.Computer.FileSystem.CurrentDirectory & "\AppSettings.xml"
    Friend doc As New XmlDocument
    Dim root As XmlElement
    Friend Sub New(filepath As String)
        ' An empty path keeps the default, which is AppSettings.xml in the current directory.
        If filepath <> "" Then path = filepath
        doc.LoadXml("<settings></settings>")
        root = doc.DocumentElement
    End Sub

    Friend Sub Save()
        Try
            doc.Save(path)
            MsgBox(My.Resources.messages.Settings_saved)
        Catch ex As Exception
            MsgBox(String.Format("{0} {1}", My.Resources.messages.Cannt_save_settings, path))
        End Try
    End Sub

    Friend Sub AppendSetting(name As String, value As String)
        Dim e = doc.CreateElement(name)
        e.InnerText = value
        ' Appending the same name twice adds two sibling elements; no existing element is
        ' replaced.
        root.AppendChild(e)
    End Sub
End Class
