Partial Public Class SqlSynch
    ''' <summary>
    ''' The estimate roll-up links of a plan are kept in files named after its summary task GUID
    ''' ("pID{guid}_smID{estimate}.xml" in the folder of SM.SmetaXmlPath, see SmetaRollUpManager).
    ''' When saving gives the plan a new GUID, its link files are renamed to the new one.
    ''' </summary>
    Private Shared Sub UpdateSmetaRollUpDSreference(ByVal oldGuid As String, ByVal newGuid As String)
        If String.IsNullOrEmpty(oldGuid) OrElse String.Equals(oldGuid, newGuid, StringComparison.OrdinalIgnoreCase) Then Exit Sub
        Dim folder As String = IO.Path.GetDirectoryName(SM.SmetaXmlPath)
        If Not IO.Directory.Exists(folder) Then Exit Sub
        Dim oldPrefix As String = "pID{" & oldGuid & "}_"
        For Each file As String In IO.Directory.GetFiles(folder, "pID{*}_smID{*}.xml")
            Dim name As String = IO.Path.GetFileName(file)
            If Not name.StartsWith(oldPrefix, StringComparison.OrdinalIgnoreCase) Then Continue For
            Dim target As String = IO.Path.Combine(folder, "pID{" & newGuid & "}_" & name.Substring(oldPrefix.Length))
            If Not IO.File.Exists(target) Then IO.File.Move(file, target)
        Next
    End Sub
End Class
