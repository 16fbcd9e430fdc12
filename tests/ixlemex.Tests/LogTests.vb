Imports System.Xml
Imports ixlemex

Public Class LogTests

    <Fact>
    Public Sub LogSendsEntriesToItsListenersAndFlushesThemUnderTheStartedSource()
        Dim dir As String = Path.Combine(Path.GetDirectoryName(GetType(Log).Assembly.Location), "Log", "Tests_Load")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Dim text As New TextLogListener, xml As New XMLLogListener
        Log.Listeners.Add(text) : Log.Listeners.Add(xml)
        Try
            Log.Start(Log.Current, "Tests_Load")
            Log.WriteEntry("walls.xml", "Smeta", "path", "")
            Log.WriteError("Отрицательный объем", "Task", "", "")
            Log.Finish(Log.Current)
        Finally
            Log.Listeners.Remove(text) : Log.Listeners.Remove(xml)
        End Try

        Assert.Equal("Smeta: path=walls.xml" & vbCrLf & "Отрицательный объем" & vbCrLf,
                     File.ReadAllText(Directory.GetFiles(dir, "Tests_Load_*.txt").Single()))
        Dim doc As New XmlDocument
        doc.Load(Directory.GetFiles(dir, "Tests_Load_*.xml").Single())
        Assert.Equal("walls.xml", doc.SelectSingleNode("/Log/Smeta/@path").Value)
        Assert.Equal("Task", doc.SelectSingleNode("/Log/Error/@type").Value)
    End Sub

    <Fact>
    Public Sub TextListenerNamesEachValueAndClearsItselfOnFlush()
        Dim l As New TextLogListener
        l.WriteEntry("Loading started")
        l.WriteEntry(5, "Task", "id")
        l.WriteEntry(New Object() {3, "a"}, "Chapter", New String() {"id"})
        l.WriteError("Ошибка", "", "подробности")
        Dim f As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        l.Flush(f)
        Assert.Equal("Loading started" & vbCrLf & "Task: id=5" & vbCrLf & "Chapter:  id=3 F1=a" & vbCrLf &
                     "Ошибка" & vbCrLf & "подробности" & vbCrLf, File.ReadAllText(f & ".txt"))
        File.Delete(f & ".txt")
        l.Flush(f)
        Assert.False(File.Exists(f & ".txt"))
    End Sub

    <Fact>
    Public Sub XmlListenerNestsEntriesUnderTheLastElementOfTheParentName()
        Dim l As New XMLLogListener
        l.WriteEntry(New Object() {"1"}, "Chapter", New String() {"Number"}, "", False, "1", "Стены")
        l.WriteEntry(New Object() {"2.5", ""}, "Task", New String() {"Volume"}, "Chapter", False, "T1", "Кладка")
        l.WriteError("Отрицательный объем", "Task", "на задаче T1", "Task")
        l.WriteEntry("done", "Entry", "msg", "NoSuchParent")
        Dim f As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        l.Flush(f)

        Dim doc As New XmlDocument
        doc.Load(f & ".xml")
        File.Delete(f & ".xml")
        Dim task As XmlNode = doc.SelectSingleNode("/Log/Chapter[@id='1' and @name='Стены']/Task[@id='T1']")
        Assert.Equal("2.5", task.SelectSingleNode("Values/F0/@Volume").Value)
        Assert.Null(task.SelectSingleNode("Values/F1"))
        Assert.Equal("на задаче T1", task.SelectSingleNode("Error/Details").InnerText)
        Assert.Equal("done", doc.SelectSingleNode("/Log/Entry/@msg").Value)
        l.Flush(f)
        Assert.False(File.Exists(f & ".xml"))
    End Sub

End Class
