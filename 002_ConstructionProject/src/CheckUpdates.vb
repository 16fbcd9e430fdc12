' Checks in the background whether a newer release is available. Check normalises the configured
' location and starts a BackgroundWorker unless the mode is "NotCheck". DoWork reads
' TPVersion.xml, compares it by version or by build, and records the result in the shared fields.
' Errors in both steps are swallowed, so a failed check leaves upd_exists False.
Imports System.IO
Imports System.Net
Imports System.Xml
Imports System.ComponentModel
Class CheckUpdates
    Friend Shared upd_exists As Boolean = False
    Friend Shared upd_version As String = "3.5"
    Friend Shared upd_build As String = Configs.TPBuild
    Friend Shared cu_url As String = ""

    Friend Shared Sub Check()
        Try
            ' Appends a slash unless one is already there, so a location ending in "upd" becomes
            ' "upd/" before "TPVersion.xml" is joined on.
            cu_url = SM.CheckUpdates_url + IIf(SM.CheckUpdates_url.EndsWith("/") Or SM.CheckUpdates_url.EndsWith("\"), "", "/")

            ' Calling this while the worker is still busy makes RunWorkerAsync throw, and the
            ' empty Catch swallows that.
            If SM.CheckUpdates_check <> "NotCheck" Then checker.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub

    Private Shared WithEvents checker As New BackgroundWorker

    Private Shared Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles checker.DoWork
        Try
            Dim result As String = ""
            Dim response As WebResponse
            ' A file path, local or shared, is read directly; anything else is fetched as an HTTP
            ' request.
            If File.Exists(cu_url & "TPVersion.xml") Then
                result = File.ReadAllText(cu_url & "TPVersion.xml")
            Else
                response = CType(WebRequest.Create(cu_url & "TPVersion.xml"), HttpWebRequest).GetResponse
                Using sr As New StreamReader(response.GetResponseStream)
                    result = sr.ReadToEnd
                End Using
            End If

            If result <> "" Then
                Dim doc As New XmlDocument
                ' Clearing the resolver stops the parser from fetching external DTDs or entities
                ' named in the downloaded XML.
                doc.XmlResolver = Nothing
                doc.LoadXml(result)

                Dim sVersion As String = doc.DocumentElement.SelectSingleNode("Version").InnerText
                Dim sBuild As String = doc.DocumentElement.SelectSingleNode("Build").InnerText
                ' The mode setting doubles as the element name, so any mode without a matching
                ' element leaves this node Nothing and throws, which the Catch ends silently.
                Dim sCommonValue As String = doc.DocumentElement.SelectSingleNode(SM.CheckUpdates_check).InnerText

                Select Case SM.CheckUpdates_check
                    Case "Version"
                        ' Version mode compares against a fixed 3.5 using the invariant culture,
                        ' so "3.6" parses to 3.6 and counts as newer.
                        If Double.Parse(sCommonValue, System.Globalization.CultureInfo.InvariantCulture) > 3.5 Then
                            upd_exists = True
                        End If
                    Case "Build"
                        ' Build mode parses both build strings as dates with the current culture.
                        If Date.Parse(sBuild) > Date.Parse(Configs.TPBuild) Then
                            upd_exists = True
                        End If
                End Select

                If upd_exists = True Then
                    upd_version = sVersion
                    upd_build = sBuild

                    ' The message format receives a line break, the new version, the new build and
                    ' the location as arguments 0 to 3.
                    If SM.CheckUpdates_notify Then MsgBox(String.Format(My.Resources.messages.TurboPlannerUpgrade, vbCrLf, upd_version, upd_build, cu_url))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub



End Class
