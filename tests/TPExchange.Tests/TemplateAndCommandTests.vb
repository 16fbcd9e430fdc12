Imports System.ComponentModel
Imports Ionic.Zip
Imports TPExchange
Imports TPExchange.CommandClass

Public Class TemplateAndCommandTests

    Private Shared Function NewFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    <Fact>
    Public Sub TemplateListSavedIsReadBack()
        Dim dir = NewFolder()
        Dim list As New BindingList(Of Template)
        list.Add(New Template With {.FileName = "a.xml", .Description = "Первый"})
        list.Add(New Template With {.FileName = "b.xml", .Description = "Second"})
        Template.Save(list, dir)

        Dim read = Template.Load(dir)
        Assert.Equal(2, read.Count)
        Assert.Equal("Первый", read(0).Description)
        Assert.Equal("b.xml", read(1).FileName)
    End Sub

    <Fact>
    Public Sub MissingFilesGiveEmptyLists()
        Dim dir = NewFolder()
        Assert.Empty(Template.Load(dir))
        Assert.NotNull(TPCommand.Load(dir).TPVersion)
    End Sub

    <Fact>
    Public Sub CommandListIsReadFromThePasswordedArchive()
        Dim dir = NewFolder()
        Dim cmd As New TPCommand()
        cmd.TPVersion.ActualVersion = "2.5.1"
        Dim xml As New MemoryStream()
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(TPCommand))
        serializer.Serialize(xml, cmd)
        Using zip As New ZipFile()
            zip.Password = Misc.LicenseExprort
            zip.AddEntry(Misc.CommandName & ".xml", xml.ToArray())
            zip.Save(Path.Combine(dir, Misc.LicenseExprortName & ".zip"))
        End Using

        Dim read = TPCommand.Load(dir)
        Assert.Equal("2.5.1", read.TPVersion.ActualVersion)
    End Sub

End Class
